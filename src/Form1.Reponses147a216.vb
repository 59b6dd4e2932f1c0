Imports System.Runtime.InteropServices 'garder pour la lecture du fichier INI
Imports System.IO 'garder pour la gestion des fichiers
Imports Microsoft.Win32 'garder pour la base de registre
Imports System.Media 'garder pour jouer des sons
Imports System.Threading
Imports System.Net.NetworkInformation

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler for the 147 tempo button. Every handler from 147 to 216 follows the same three
    ''' steps: record the clicked number, score the click against Label_tempo, then lock the button
    ''' if a round is running. A change to one handler has to be copied to all seventy.
    ''' </summary>
    Private Sub Button_147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_147.Click
        ' This literal is written separately from Button_147.Text, which the scoring below uses.
        ' If the button's text changes in the designer, the label and the scoring will disagree.
        ' It is set before scoring, so Label_bouton already holds "147" when Gagner or Perdu runs.
        Label_bouton.Text = "147"
        'voir si c'est le bon bouton
        If Button_147.Text = Label_tempo.Text Then
            ' The test is plain string equality, not a numeric comparison. A tempo label reading
            ' "147.0" or " 147" does not match the button text "147" and is scored as a loss.
            Gagner()
        Else
            ' Every mismatch ends up here, including an empty Label_tempo. A click before any
            ' tempo is shown therefore counts as a loss.
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            ' The timer is checked only after Gagner or Perdu has returned, so if either one stops
            ' Timer_jeu the button stays enabled. Outside a round the click is still scored but
            ' the button is not disabled, so it can be clicked and scored again. During a round a
            ' disabled button raises no Click, so it scores at most once until something enables
            ' it again.
            Button_147.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 148, same steps as 147; the literal "148" must match Button_148.Text.
    ''' </summary>
    Private Sub Button_148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_148.Click
        Label_bouton.Text = "148"
        'voir si c'est le bon bouton
        If Button_148.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_148.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 149, same steps as 147; the literal "149" must match Button_149.Text.
    ''' </summary>
    Private Sub Button_149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_149.Click
        Label_bouton.Text = "149"
        'voir si c'est le bon bouton
        If Button_149.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_149.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 150, same steps as 147; the literal "150" must match Button_150.Text.
    ''' </summary>
    Private Sub Button_150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_150.Click
        Label_bouton.Text = "150"
        'voir si c'est le bon bouton
        If Button_150.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_150.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 151, same steps as 147; the literal "151" must match Button_151.Text.
    ''' </summary>
    Private Sub Button_151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_151.Click
        Label_bouton.Text = "151"
        'voir si c'est le bon bouton
        If Button_151.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_151.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 152, same steps as 147; the literal "152" must match Button_152.Text.
    ''' </summary>
    Private Sub Button_152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_152.Click
        Label_bouton.Text = "152"
        'voir si c'est le bon bouton
        If Button_152.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_152.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 153, same steps as 147; the literal "153" must match Button_153.Text.
    ''' </summary>
    Private Sub Button_153_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_153.Click
        Label_bouton.Text = "153"
        'voir si c'est le bon bouton
        If Button_153.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_153.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 154, same steps as 147; the literal "154" must match Button_154.Text.
    ''' </summary>
    Private Sub Button_154_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_154.Click
        Label_bouton.Text = "154"
        'voir si c'est le bon bouton
        If Button_154.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_154.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 155, same steps as 147; the literal "155" must match Button_155.Text.
    ''' </summary>
    Private Sub Button_155_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_155.Click
        Label_bouton.Text = "155"
        'voir si c'est le bon bouton
        If Button_155.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_155.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 156, same steps as 147; the literal "156" must match Button_156.Text.
    ''' </summary>
    Private Sub Button_156_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_156.Click
        Label_bouton.Text = "156"
        'voir si c'est le bon bouton
        If Button_156.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_156.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 157, same steps as 147; the literal "157" must match Button_157.Text.
    ''' </summary>
    Private Sub Button_157_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_157.Click
        Label_bouton.Text = "157"
        'voir si c'est le bon bouton
        If Button_157.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_157.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 158, same steps as 147; the literal "158" must match Button_158.Text.
    ''' </summary>
    Private Sub Button_158_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_158.Click
        Label_bouton.Text = "158"
        'voir si c'est le bon bouton
        If Button_158.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_158.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 159, same steps as 147; the literal "159" must match Button_159.Text.
    ''' </summary>
    Private Sub Button_159_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_159.Click
        Label_bouton.Text = "159"
        'voir si c'est le bon bouton
        If Button_159.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_159.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 160, same steps as 147; the literal "160" must match Button_160.Text.
    ''' </summary>
    Private Sub Button_160_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_160.Click
        Label_bouton.Text = "160"
        'voir si c'est le bon bouton
        If Button_160.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_160.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 161, same steps as 147; the literal "161" must match Button_161.Text.
    ''' </summary>
    Private Sub Button_161_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_161.Click
        Label_bouton.Text = "161"
        'voir si c'est le bon bouton
        If Button_161.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_161.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 162, same steps as 147; the literal "162" must match Button_162.Text.
    ''' </summary>
    Private Sub Button_162_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_162.Click
        Label_bouton.Text = "162"
        'voir si c'est le bon bouton
        If Button_162.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_162.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 163, same steps as 147; the literal "163" must match Button_163.Text.
    ''' </summary>
    Private Sub Button_163_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_163.Click
        Label_bouton.Text = "163"
        'voir si c'est le bon bouton
        If Button_163.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_163.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 164, same steps as 147; the literal "164" must match Button_164.Text.
    ''' </summary>
    Private Sub Button_164_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_164.Click
        Label_bouton.Text = "164"
        'voir si c'est le bon bouton
        If Button_164.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_164.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 165, same steps as 147; the literal "165" must match Button_165.Text.
    ''' </summary>
    Private Sub Button_165_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_165.Click
        Label_bouton.Text = "165"
        'voir si c'est le bon bouton
        If Button_165.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_165.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 166, same steps as 147; the literal "166" must match Button_166.Text.
    ''' </summary>
    Private Sub Button_166_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_166.Click
        Label_bouton.Text = "166"
        'voir si c'est le bon bouton
        If Button_166.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_166.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 167, same steps as 147; the literal "167" must match Button_167.Text.
    ''' </summary>
    Private Sub Button_167_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_167.Click
        Label_bouton.Text = "167"
        'voir si c'est le bon bouton
        If Button_167.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_167.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 168, same steps as 147; the literal "168" must match Button_168.Text.
    ''' </summary>
    Private Sub Button_168_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_168.Click
        Label_bouton.Text = "168"
        'voir si c'est le bon bouton
        If Button_168.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_168.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 169, same steps as 147; the literal "169" must match Button_169.Text.
    ''' </summary>
    Private Sub Button_169_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_169.Click
        Label_bouton.Text = "169"
        'voir si c'est le bon bouton
        If Button_169.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_169.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 170, same steps as 147; the literal "170" must match Button_170.Text.
    ''' </summary>
    Private Sub Button_170_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_170.Click
        Label_bouton.Text = "170"
        'voir si c'est le bon bouton
        If Button_170.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_170.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 171, same steps as 147; the literal "171" must match Button_171.Text.
    ''' </summary>
    Private Sub Button_171_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_171.Click
        Label_bouton.Text = "171"
        'voir si c'est le bon bouton
        If Button_171.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_171.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 172, same steps as 147; the literal "172" must match Button_172.Text.
    ''' </summary>
    Private Sub Button_172_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_172.Click
        Label_bouton.Text = "172"
        'voir si c'est le bon bouton
        If Button_172.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_172.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 173, same steps as 147; the literal "173" must match Button_173.Text.
    ''' </summary>
    Private Sub Button_173_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_173.Click
        Label_bouton.Text = "173"
        'voir si c'est le bon bouton
        If Button_173.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_173.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 174, same steps as 147; the literal "174" must match Button_174.Text.
    ''' </summary>
    Private Sub Button_174_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_174.Click
        Label_bouton.Text = "174"
        'voir si c'est le bon bouton
        If Button_174.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_174.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 175, same steps as 147; the literal "175" must match Button_175.Text.
    ''' </summary>
    Private Sub Button_175_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_175.Click
        Label_bouton.Text = "175"
        'voir si c'est le bon bouton
        If Button_175.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_175.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 176, same steps as 147; the literal "176" must match Button_176.Text.
    ''' </summary>
    Private Sub Button_176_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_176.Click
        Label_bouton.Text = "176"
        'voir si c'est le bon bouton
        If Button_176.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_176.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 177, same steps as 147; the literal "177" must match Button_177.Text.
    ''' </summary>
    Private Sub Button_177_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_177.Click
        Label_bouton.Text = "177"
        'voir si c'est le bon bouton
        If Button_177.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_177.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 178, same steps as 147; the literal "178" must match Button_178.Text.
    ''' </summary>
    Private Sub Button_178_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_178.Click
        Label_bouton.Text = "178"
        'voir si c'est le bon bouton
        If Button_178.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_178.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 179, same steps as 147; the literal "179" must match Button_179.Text.
    ''' </summary>
    Private Sub Button_179_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_179.Click
        Label_bouton.Text = "179"
        'voir si c'est le bon bouton
        If Button_179.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_179.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 180, same steps as 147; the literal "180" must match Button_180.Text.
    ''' </summary>
    Private Sub Button_180_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_180.Click
        Label_bouton.Text = "180"
        'voir si c'est le bon bouton
        If Button_180.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_180.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 181, same steps as 147; the literal "181" must match Button_181.Text.
    ''' </summary>
    Private Sub Button_181_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_181.Click
        Label_bouton.Text = "181"
        'voir si c'est le bon bouton
        If Button_181.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_181.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 182, same steps as 147; the literal "182" must match Button_182.Text.
    ''' </summary>
    Private Sub Button_182_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_182.Click
        Label_bouton.Text = "182"
        'voir si c'est le bon bouton
        If Button_182.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_182.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 183, same steps as 147; the literal "183" must match Button_183.Text.
    ''' </summary>
    Private Sub Button_183_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_183.Click
        Label_bouton.Text = "183"
        'voir si c'est le bon bouton
        If Button_183.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_183.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 184, same steps as 147; the literal "184" must match Button_184.Text.
    ''' </summary>
    Private Sub Button_184_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_184.Click
        Label_bouton.Text = "184"
        'voir si c'est le bon bouton
        If Button_184.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_184.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 185, same steps as 147; the literal "185" must match Button_185.Text.
    ''' </summary>
    Private Sub Button_185_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_185.Click
        Label_bouton.Text = "185"
        'voir si c'est le bon bouton
        If Button_185.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_185.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 186, same steps as 147; the literal "186" must match Button_186.Text.
    ''' </summary>
    Private Sub Button_186_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_186.Click
        Label_bouton.Text = "186"
        'voir si c'est le bon bouton
        If Button_186.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_186.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 187, same steps as 147; the literal "187" must match Button_187.Text.
    ''' </summary>
    Private Sub Button_187_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_187.Click
        Label_bouton.Text = "187"
        'voir si c'est le bon bouton
        If Button_187.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_187.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 188, same steps as 147; the literal "188" must match Button_188.Text.
    ''' </summary>
    Private Sub Button_188_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_188.Click
        Label_bouton.Text = "188"
        'voir si c'est le bon bouton
        If Button_188.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_188.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 189, same steps as 147; the literal "189" must match Button_189.Text.
    ''' </summary>
    Private Sub Button_189_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_189.Click
        Label_bouton.Text = "189"
        'voir si c'est le bon bouton
        If Button_189.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_189.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 190, same steps as 147; the literal "190" must match Button_190.Text.
    ''' </summary>
    Private Sub Button_190_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_190.Click
        Label_bouton.Text = "190"
        'voir si c'est le bon bouton
        If Button_190.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_190.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 191, same steps as 147; the literal "191" must match Button_191.Text.
    ''' </summary>
    Private Sub Button_191_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_191.Click
        Label_bouton.Text = "191"
        'voir si c'est le bon bouton
        If Button_191.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_191.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 192, same steps as 147; the literal "192" must match Button_192.Text.
    ''' </summary>
    Private Sub Button_192_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_192.Click
        Label_bouton.Text = "192"
        'voir si c'est le bon bouton
        If Button_192.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_192.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 193, same steps as 147; the literal "193" must match Button_193.Text.
    ''' </summary>
    Private Sub Button_193_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_193.Click
        Label_bouton.Text = "193"
        'voir si c'est le bon bouton
        If Button_193.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_193.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 194, same steps as 147; the literal "194" must match Button_194.Text.
    ''' </summary>
    Private Sub Button_194_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_194.Click
        Label_bouton.Text = "194"
        'voir si c'est le bon bouton
        If Button_194.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_194.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 195, same steps as 147; the literal "195" must match Button_195.Text.
    ''' </summary>
    Private Sub Button_195_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_195.Click
        Label_bouton.Text = "195"
        'voir si c'est le bon bouton
        If Button_195.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_195.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 196, same steps as 147; the literal "196" must match Button_196.Text.
    ''' </summary>
    Private Sub Button_196_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_196.Click
        Label_bouton.Text = "196"
        'voir si c'est le bon bouton
        If Button_196.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_196.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 197, same steps as 147; the literal "197" must match Button_197.Text.
    ''' </summary>
    Private Sub Button_197_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_197.Click
        Label_bouton.Text = "197"
        'voir si c'est le bon bouton
        If Button_197.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_197.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 198, same steps as 147; the literal "198" must match Button_198.Text.
    ''' </summary>
    Private Sub Button_198_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_198.Click
        Label_bouton.Text = "198"
        'voir si c'est le bon bouton
        If Button_198.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_198.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 199, same steps as 147; the literal "199" must match Button_199.Text.
    ''' </summary>
    Private Sub Button_199_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_199.Click
        Label_bouton.Text = "199"
        'voir si c'est le bon bouton
        If Button_199.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_199.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 200, same steps as 147; the literal "200" must match Button_200.Text.
    ''' </summary>
    Private Sub Button_200_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_200.Click
        Label_bouton.Text = "200"
        'voir si c'est le bon bouton
        If Button_200.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_200.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 201, same steps as 147; the literal "201" must match Button_201.Text.
    ''' </summary>
    Private Sub Button_201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_201.Click
        Label_bouton.Text = "201"
        'voir si c'est le bon bouton
        If Button_201.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_201.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 202, same steps as 147; the literal "202" must match Button_202.Text.
    ''' </summary>
    Private Sub Button_202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_202.Click
        Label_bouton.Text = "202"
        'voir si c'est le bon bouton
        If Button_202.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_202.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 203, same steps as 147; the literal "203" must match Button_203.Text.
    ''' </summary>
    Private Sub Button_203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_203.Click
        Label_bouton.Text = "203"
        'voir si c'est le bon bouton
        If Button_203.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_203.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 204, same steps as 147; the literal "204" must match Button_204.Text.
    ''' </summary>
    Private Sub Button_204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_204.Click
        Label_bouton.Text = "204"
        'voir si c'est le bon bouton
        If Button_204.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_204.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 205, same steps as 147; the literal "205" must match Button_205.Text.
    ''' </summary>
    Private Sub Button_205_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_205.Click
        Label_bouton.Text = "205"
        'voir si c'est le bon bouton
        If Button_205.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_205.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 206, same steps as 147; the literal "206" must match Button_206.Text.
    ''' </summary>
    Private Sub Button_206_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_206.Click
        Label_bouton.Text = "206"
        'voir si c'est le bon bouton
        If Button_206.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_206.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 207, same steps as 147; the literal "207" must match Button_207.Text.
    ''' </summary>
    Private Sub Button_207_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_207.Click
        Label_bouton.Text = "207"
        'voir si c'est le bon bouton
        If Button_207.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_207.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 208, same steps as 147; the literal "208" must match Button_208.Text.
    ''' </summary>
    Private Sub Button_208_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_208.Click
        Label_bouton.Text = "208"
        'voir si c'est le bon bouton
        If Button_208.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_208.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 209, same steps as 147; the literal "209" must match Button_209.Text.
    ''' </summary>
    Private Sub Button_209_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_209.Click
        Label_bouton.Text = "209"
        'voir si c'est le bon bouton
        If Button_209.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_209.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 210, same steps as 147; the literal "210" must match Button_210.Text.
    ''' </summary>
    Private Sub Button_210_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_210.Click
        Label_bouton.Text = "210"
        'voir si c'est le bon bouton
        If Button_210.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_210.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 211, same steps as 147; the literal "211" must match Button_211.Text.
    ''' </summary>
    Private Sub Button_211_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_211.Click
        Label_bouton.Text = "211"
        'voir si c'est le bon bouton
        If Button_211.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_211.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 212, same steps as 147; the literal "212" must match Button_212.Text.
    ''' </summary>
    Private Sub Button_212_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_212.Click
        Label_bouton.Text = "212"
        'voir si c'est le bon bouton
        If Button_212.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_212.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 213, same steps as 147; the literal "213" must match Button_213.Text.
    ''' </summary>
    Private Sub Button_213_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_213.Click
        Label_bouton.Text = "213"
        'voir si c'est le bon bouton
        If Button_213.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_213.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 214, same steps as 147; the literal "214" must match Button_214.Text.
    ''' </summary>
    Private Sub Button_214_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_214.Click
        Label_bouton.Text = "214"
        'voir si c'est le bon bouton
        If Button_214.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_214.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 215, same steps as 147; the literal "215" must match Button_215.Text.
    ''' </summary>
    Private Sub Button_215_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_215.Click
        Label_bouton.Text = "215"
        'voir si c'est le bon bouton
        If Button_215.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_215.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tempo 216 is the last of the seventy handlers, which cover 147 to 216 with no gaps. It uses
    ''' the same steps as 147, and the literal "216" must match Button_216.Text.
    ''' </summary>
    Private Sub Button_216_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_216.Click
        Label_bouton.Text = "216"
        'voir si c'est le bon bouton
        If Button_216.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        'empêcher de cliquer sur un bouton
        If Timer_jeu.Enabled = True Then 'permettre de cliquer que quand le timer est lancé
            Button_216.Enabled = False
        End If
    End Sub

End Class
