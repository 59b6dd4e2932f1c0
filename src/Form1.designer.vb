Partial Class Form1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button_play = New System.Windows.Forms.Button
        Me.Label_tempo = New System.Windows.Forms.Label
        Me.Button_stop = New System.Windows.Forms.Button
        Me.Button_moins = New System.Windows.Forms.Button
        Me.Button_plus = New System.Windows.Forms.Button
        Me.PictureBox_metronimo = New System.Windows.Forms.PictureBox
        Me.Button_40 = New System.Windows.Forms.Button
        Me.Button_41 = New System.Windows.Forms.Button
        Me.Button_43 = New System.Windows.Forms.Button
        Me.Button_42 = New System.Windows.Forms.Button
        Me.Button_45 = New System.Windows.Forms.Button
        Me.Button_44 = New System.Windows.Forms.Button
        Me.Button_51 = New System.Windows.Forms.Button
        Me.Button_50 = New System.Windows.Forms.Button
        Me.Button_49 = New System.Windows.Forms.Button
        Me.Button_48 = New System.Windows.Forms.Button
        Me.Button_47 = New System.Windows.Forms.Button
        Me.Button_46 = New System.Windows.Forms.Button
        Me.Button_63 = New System.Windows.Forms.Button
        Me.Button_62 = New System.Windows.Forms.Button
        Me.Button_61 = New System.Windows.Forms.Button
        Me.Button_60 = New System.Windows.Forms.Button
        Me.Button_59 = New System.Windows.Forms.Button
        Me.Button_58 = New System.Windows.Forms.Button
        Me.Button_57 = New System.Windows.Forms.Button
        Me.Button_56 = New System.Windows.Forms.Button
        Me.Button_55 = New System.Windows.Forms.Button
        Me.Button_54 = New System.Windows.Forms.Button
        Me.Button_53 = New System.Windows.Forms.Button
        Me.Button_52 = New System.Windows.Forms.Button
        Me.Button_76 = New System.Windows.Forms.Button
        Me.Button_75 = New System.Windows.Forms.Button
        Me.Button_74 = New System.Windows.Forms.Button
        Me.Button_73 = New System.Windows.Forms.Button
        Me.Button_72 = New System.Windows.Forms.Button
        Me.Button_71 = New System.Windows.Forms.Button
        Me.Button_70 = New System.Windows.Forms.Button
        Me.Button_69 = New System.Windows.Forms.Button
        Me.Button_68 = New System.Windows.Forms.Button
        Me.Button_67 = New System.Windows.Forms.Button
        Me.Button_65 = New System.Windows.Forms.Button
        Me.Button_64 = New System.Windows.Forms.Button
        Me.Button_88 = New System.Windows.Forms.Button
        Me.Button_87 = New System.Windows.Forms.Button
        Me.Button_86 = New System.Windows.Forms.Button
        Me.Button_85 = New System.Windows.Forms.Button
        Me.Button_84 = New System.Windows.Forms.Button
        Me.Button_83 = New System.Windows.Forms.Button
        Me.Button_82 = New System.Windows.Forms.Button
        Me.Button_81 = New System.Windows.Forms.Button
        Me.Button_80 = New System.Windows.Forms.Button
        Me.Button_79 = New System.Windows.Forms.Button
        Me.Button_78 = New System.Windows.Forms.Button
        Me.Button_77 = New System.Windows.Forms.Button
        Me.Button_100 = New System.Windows.Forms.Button
        Me.Button_99 = New System.Windows.Forms.Button
        Me.Button_98 = New System.Windows.Forms.Button
        Me.Button_97 = New System.Windows.Forms.Button
        Me.Button_96 = New System.Windows.Forms.Button
        Me.Button_95 = New System.Windows.Forms.Button
        Me.Button_94 = New System.Windows.Forms.Button
        Me.Button_93 = New System.Windows.Forms.Button
        Me.Button_92 = New System.Windows.Forms.Button
        Me.Button_91 = New System.Windows.Forms.Button
        Me.Button_90 = New System.Windows.Forms.Button
        Me.Button_89 = New System.Windows.Forms.Button
        Me.Button_112 = New System.Windows.Forms.Button
        Me.Button_111 = New System.Windows.Forms.Button
        Me.Button_110 = New System.Windows.Forms.Button
        Me.Button_109 = New System.Windows.Forms.Button
        Me.Button_108 = New System.Windows.Forms.Button
        Me.Button_107 = New System.Windows.Forms.Button
        Me.Button_106 = New System.Windows.Forms.Button
        Me.Button_105 = New System.Windows.Forms.Button
        Me.Button_104 = New System.Windows.Forms.Button
        Me.Button_103 = New System.Windows.Forms.Button
        Me.Button_102 = New System.Windows.Forms.Button
        Me.Button_101 = New System.Windows.Forms.Button
        Me.Button_124 = New System.Windows.Forms.Button
        Me.Button_123 = New System.Windows.Forms.Button
        Me.Button_122 = New System.Windows.Forms.Button
        Me.Button_121 = New System.Windows.Forms.Button
        Me.Button_120 = New System.Windows.Forms.Button
        Me.Button_119 = New System.Windows.Forms.Button
        Me.Button_118 = New System.Windows.Forms.Button
        Me.Button_117 = New System.Windows.Forms.Button
        Me.Button_116 = New System.Windows.Forms.Button
        Me.Button_115 = New System.Windows.Forms.Button
        Me.Button_114 = New System.Windows.Forms.Button
        Me.Button_113 = New System.Windows.Forms.Button
        Me.Button_136 = New System.Windows.Forms.Button
        Me.Button_135 = New System.Windows.Forms.Button
        Me.Button_134 = New System.Windows.Forms.Button
        Me.Button_133 = New System.Windows.Forms.Button
        Me.Button_132 = New System.Windows.Forms.Button
        Me.Button_131 = New System.Windows.Forms.Button
        Me.Button_130 = New System.Windows.Forms.Button
        Me.Button_129 = New System.Windows.Forms.Button
        Me.Button_128 = New System.Windows.Forms.Button
        Me.Button_127 = New System.Windows.Forms.Button
        Me.Button_126 = New System.Windows.Forms.Button
        Me.Button_125 = New System.Windows.Forms.Button
        Me.Button_139 = New System.Windows.Forms.Button
        Me.Button_138 = New System.Windows.Forms.Button
        Me.Button_137 = New System.Windows.Forms.Button
        Me.Button_212 = New System.Windows.Forms.Button
        Me.Button_211 = New System.Windows.Forms.Button
        Me.Button_210 = New System.Windows.Forms.Button
        Me.Button_209 = New System.Windows.Forms.Button
        Me.Button_208 = New System.Windows.Forms.Button
        Me.Button_207 = New System.Windows.Forms.Button
        Me.Button_206 = New System.Windows.Forms.Button
        Me.Button_205 = New System.Windows.Forms.Button
        Me.Button_204 = New System.Windows.Forms.Button
        Me.Button_203 = New System.Windows.Forms.Button
        Me.Button_202 = New System.Windows.Forms.Button
        Me.Button_201 = New System.Windows.Forms.Button
        Me.Button_200 = New System.Windows.Forms.Button
        Me.Button_199 = New System.Windows.Forms.Button
        Me.Button_198 = New System.Windows.Forms.Button
        Me.Button_197 = New System.Windows.Forms.Button
        Me.Button_196 = New System.Windows.Forms.Button
        Me.Button_195 = New System.Windows.Forms.Button
        Me.Button_194 = New System.Windows.Forms.Button
        Me.Button_193 = New System.Windows.Forms.Button
        Me.Button_192 = New System.Windows.Forms.Button
        Me.Button_191 = New System.Windows.Forms.Button
        Me.Button_190 = New System.Windows.Forms.Button
        Me.Button_189 = New System.Windows.Forms.Button
        Me.Button_188 = New System.Windows.Forms.Button
        Me.Button_187 = New System.Windows.Forms.Button
        Me.Button_186 = New System.Windows.Forms.Button
        Me.Button_185 = New System.Windows.Forms.Button
        Me.Button_184 = New System.Windows.Forms.Button
        Me.Button_183 = New System.Windows.Forms.Button
        Me.Button_182 = New System.Windows.Forms.Button
        Me.Button_181 = New System.Windows.Forms.Button
        Me.Button_180 = New System.Windows.Forms.Button
        Me.Button_179 = New System.Windows.Forms.Button
        Me.Button_178 = New System.Windows.Forms.Button
        Me.Button_177 = New System.Windows.Forms.Button
        Me.Button_176 = New System.Windows.Forms.Button
        Me.Button_175 = New System.Windows.Forms.Button
        Me.Button_174 = New System.Windows.Forms.Button
        Me.Button_173 = New System.Windows.Forms.Button
        Me.Button_172 = New System.Windows.Forms.Button
        Me.Button_171 = New System.Windows.Forms.Button
        Me.Button_170 = New System.Windows.Forms.Button
        Me.Button_169 = New System.Windows.Forms.Button
        Me.Button_168 = New System.Windows.Forms.Button
        Me.Button_167 = New System.Windows.Forms.Button
        Me.Button_165 = New System.Windows.Forms.Button
        Me.Button_164 = New System.Windows.Forms.Button
        Me.Button_163 = New System.Windows.Forms.Button
        Me.Button_162 = New System.Windows.Forms.Button
        Me.Button_161 = New System.Windows.Forms.Button
        Me.Button_160 = New System.Windows.Forms.Button
        Me.Button_159 = New System.Windows.Forms.Button
        Me.Button_158 = New System.Windows.Forms.Button
        Me.Button_157 = New System.Windows.Forms.Button
        Me.Button_156 = New System.Windows.Forms.Button
        Me.Button_155 = New System.Windows.Forms.Button
        Me.Button_154 = New System.Windows.Forms.Button
        Me.Button_153 = New System.Windows.Forms.Button
        Me.Button_152 = New System.Windows.Forms.Button
        Me.Button_151 = New System.Windows.Forms.Button
        Me.Button_150 = New System.Windows.Forms.Button
        Me.Button_149 = New System.Windows.Forms.Button
        Me.Button_148 = New System.Windows.Forms.Button
        Me.Button_147 = New System.Windows.Forms.Button
        Me.Button_146 = New System.Windows.Forms.Button
        Me.Button_145 = New System.Windows.Forms.Button
        Me.Button_144 = New System.Windows.Forms.Button
        Me.Button_143 = New System.Windows.Forms.Button
        Me.Button_142 = New System.Windows.Forms.Button
        Me.Button_141 = New System.Windows.Forms.Button
        Me.Button_140 = New System.Windows.Forms.Button
        Me.ListBox_tempo = New System.Windows.Forms.ListBox
        Me.ComboBox_mesure = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox_son = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox_metronimo_gauche = New System.Windows.Forms.PictureBox
        Me.PictureBox_metronimo_droite = New System.Windows.Forms.PictureBox
        Me.Panel_metronome = New System.Windows.Forms.Panel
        Me.Label_temps = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MétronomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JeuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Niveau1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Niveau2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Niveau3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Niveau4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Niveau5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ControleurDeVolumeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SiteWebDeQuabeniaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TéléchargerDautresProgrammesQuabeniaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.AProposToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Button_66 = New System.Windows.Forms.Button
        Me.Button_166 = New System.Windows.Forms.Button
        Me.Button_36 = New System.Windows.Forms.Button
        Me.Button_35 = New System.Windows.Forms.Button
        Me.Button_34 = New System.Windows.Forms.Button
        Me.Button_33 = New System.Windows.Forms.Button
        Me.Button_32 = New System.Windows.Forms.Button
        Me.Button_31 = New System.Windows.Forms.Button
        Me.Button_30 = New System.Windows.Forms.Button
        Me.Button_39 = New System.Windows.Forms.Button
        Me.Button_38 = New System.Windows.Forms.Button
        Me.Button_37 = New System.Windows.Forms.Button
        Me.Button_222 = New System.Windows.Forms.Button
        Me.Button_221 = New System.Windows.Forms.Button
        Me.Button_220 = New System.Windows.Forms.Button
        Me.Button_219 = New System.Windows.Forms.Button
        Me.Button_218 = New System.Windows.Forms.Button
        Me.Button_217 = New System.Windows.Forms.Button
        Me.Button_216 = New System.Windows.Forms.Button
        Me.Button_215 = New System.Windows.Forms.Button
        Me.Button_214 = New System.Windows.Forms.Button
        Me.Button_213 = New System.Windows.Forms.Button
        Me.Button_229 = New System.Windows.Forms.Button
        Me.Button_228 = New System.Windows.Forms.Button
        Me.Button_227 = New System.Windows.Forms.Button
        Me.Button_226 = New System.Windows.Forms.Button
        Me.Button_225 = New System.Windows.Forms.Button
        Me.Button_224 = New System.Windows.Forms.Button
        Me.Button_223 = New System.Windows.Forms.Button
        Me.Button_jouer = New System.Windows.Forms.Button
        Me.Label_bouton = New System.Windows.Forms.Label
        Me.Label_message = New System.Windows.Forms.Label
        Me.PictureBox_metronimo2 = New System.Windows.Forms.PictureBox
        Me.Button_stop_jeu = New System.Windows.Forms.Button
        Me.Panel_jeu = New System.Windows.Forms.Panel
        Me.Button_suivant = New System.Windows.Forms.Button
        Me.Button_precedent = New System.Windows.Forms.Button
        Me.Label_temps_jeu = New System.Windows.Forms.Label
        Me.Button_aide_jeu = New System.Windows.Forms.Button
        Me.Label_niveau = New System.Windows.Forms.Label
        Me.Timer_jeu = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        CType(Me.PictureBox_metronimo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_metronimo_gauche, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_metronimo_droite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_metronome.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox_metronimo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_jeu.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        'Timer1
        Me.Timer1.Interval = 500
        'Button_play
        Me.Button_play.Image = CType(resources.GetObject("Button_play.Image"), System.Drawing.Image)
        Me.Button_play.Location = New System.Drawing.Point(229, 13)
        Me.Button_play.Name = "Button_play"
        Me.Button_play.Size = New System.Drawing.Size(68, 45)
        Me.Button_play.TabIndex = 1
        Me.Button_play.UseVisualStyleBackColor = True
        'Label_tempo
        Me.Label_tempo.BackColor = System.Drawing.Color.White
        Me.Label_tempo.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_tempo.ForeColor = System.Drawing.Color.Black
        Me.Label_tempo.Location = New System.Drawing.Point(7, 7)
        Me.Label_tempo.Name = "Label_tempo"
        Me.Label_tempo.Size = New System.Drawing.Size(170, 63)
        Me.Label_tempo.TabIndex = 2
        Me.Label_tempo.Text = "100"
        Me.Label_tempo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Button_stop
        Me.Button_stop.Image = CType(resources.GetObject("Button_stop.Image"), System.Drawing.Image)
        Me.Button_stop.Location = New System.Drawing.Point(155, 13)
        Me.Button_stop.Name = "Button_stop"
        Me.Button_stop.Size = New System.Drawing.Size(68, 45)
        Me.Button_stop.TabIndex = 8
        Me.Button_stop.UseVisualStyleBackColor = True
        'Button_moins
        Me.Button_moins.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_moins.Image = CType(resources.GetObject("Button_moins.Image"), System.Drawing.Image)
        Me.Button_moins.Location = New System.Drawing.Point(7, 13)
        Me.Button_moins.Name = "Button_moins"
        Me.Button_moins.Size = New System.Drawing.Size(68, 45)
        Me.Button_moins.TabIndex = 9
        Me.Button_moins.UseVisualStyleBackColor = True
        'Button_plus
        Me.Button_plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_plus.Image = CType(resources.GetObject("Button_plus.Image"), System.Drawing.Image)
        Me.Button_plus.Location = New System.Drawing.Point(81, 13)
        Me.Button_plus.Name = "Button_plus"
        Me.Button_plus.Size = New System.Drawing.Size(68, 45)
        Me.Button_plus.TabIndex = 10
        Me.Button_plus.UseVisualStyleBackColor = True
        'PictureBox_metronimo
        Me.PictureBox_metronimo.Image = CType(resources.GetObject("PictureBox_metronimo.Image"), System.Drawing.Image)
        Me.PictureBox_metronimo.Location = New System.Drawing.Point(220, 130)
        Me.PictureBox_metronimo.Name = "PictureBox_metronimo"
        Me.PictureBox_metronimo.Size = New System.Drawing.Size(60, 90)
        Me.PictureBox_metronimo.TabIndex = 11
        Me.PictureBox_metronimo.TabStop = False
        'Button_40
        Me.Button_40.Location = New System.Drawing.Point(389, 12)
        Me.Button_40.Name = "Button_40"
        Me.Button_40.Size = New System.Drawing.Size(35, 25)
        Me.Button_40.TabIndex = 17
        Me.Button_40.Text = "40"
        Me.Button_40.UseVisualStyleBackColor = True
        'Button_41
        Me.Button_41.Location = New System.Drawing.Point(427, 12)
        Me.Button_41.Name = "Button_41"
        Me.Button_41.Size = New System.Drawing.Size(35, 25)
        Me.Button_41.TabIndex = 18
        Me.Button_41.Text = "41"
        Me.Button_41.UseVisualStyleBackColor = True
        'Button_43
        Me.Button_43.Location = New System.Drawing.Point(503, 12)
        Me.Button_43.Name = "Button_43"
        Me.Button_43.Size = New System.Drawing.Size(35, 25)
        Me.Button_43.TabIndex = 20
        Me.Button_43.Text = "43"
        Me.Button_43.UseVisualStyleBackColor = True
        'Button_42
        Me.Button_42.Location = New System.Drawing.Point(465, 12)
        Me.Button_42.Name = "Button_42"
        Me.Button_42.Size = New System.Drawing.Size(35, 25)
        Me.Button_42.TabIndex = 19
        Me.Button_42.Text = "42"
        Me.Button_42.UseVisualStyleBackColor = True
        'Button_45
        Me.Button_45.Location = New System.Drawing.Point(579, 12)
        Me.Button_45.Name = "Button_45"
        Me.Button_45.Size = New System.Drawing.Size(35, 25)
        Me.Button_45.TabIndex = 22
        Me.Button_45.Text = "45"
        Me.Button_45.UseVisualStyleBackColor = True
        'Button_44
        Me.Button_44.Location = New System.Drawing.Point(541, 12)
        Me.Button_44.Name = "Button_44"
        Me.Button_44.Size = New System.Drawing.Size(35, 25)
        Me.Button_44.TabIndex = 21
        Me.Button_44.Text = "44"
        Me.Button_44.UseVisualStyleBackColor = True
        'Button_51
        Me.Button_51.Location = New System.Drawing.Point(47, 41)
        Me.Button_51.Name = "Button_51"
        Me.Button_51.Size = New System.Drawing.Size(35, 25)
        Me.Button_51.TabIndex = 28
        Me.Button_51.Text = "51"
        Me.Button_51.UseVisualStyleBackColor = True
        'Button_50
        Me.Button_50.Location = New System.Drawing.Point(9, 41)
        Me.Button_50.Name = "Button_50"
        Me.Button_50.Size = New System.Drawing.Size(35, 25)
        Me.Button_50.TabIndex = 27
        Me.Button_50.Text = "50"
        Me.Button_50.UseVisualStyleBackColor = True
        'Button_49
        Me.Button_49.Location = New System.Drawing.Point(731, 12)
        Me.Button_49.Name = "Button_49"
        Me.Button_49.Size = New System.Drawing.Size(35, 25)
        Me.Button_49.TabIndex = 26
        Me.Button_49.Text = "49"
        Me.Button_49.UseVisualStyleBackColor = True
        'Button_48
        Me.Button_48.Location = New System.Drawing.Point(693, 12)
        Me.Button_48.Name = "Button_48"
        Me.Button_48.Size = New System.Drawing.Size(35, 25)
        Me.Button_48.TabIndex = 25
        Me.Button_48.Text = "48"
        Me.Button_48.UseVisualStyleBackColor = True
        'Button_47
        Me.Button_47.Location = New System.Drawing.Point(655, 12)
        Me.Button_47.Name = "Button_47"
        Me.Button_47.Size = New System.Drawing.Size(35, 25)
        Me.Button_47.TabIndex = 24
        Me.Button_47.Text = "47"
        Me.Button_47.UseVisualStyleBackColor = True
        'Button_46
        Me.Button_46.Location = New System.Drawing.Point(617, 12)
        Me.Button_46.Name = "Button_46"
        Me.Button_46.Size = New System.Drawing.Size(35, 25)
        Me.Button_46.TabIndex = 23
        Me.Button_46.Text = "46"
        Me.Button_46.UseVisualStyleBackColor = True
        'Button_63
        Me.Button_63.Location = New System.Drawing.Point(503, 41)
        Me.Button_63.Name = "Button_63"
        Me.Button_63.Size = New System.Drawing.Size(35, 25)
        Me.Button_63.TabIndex = 40
        Me.Button_63.Text = "63"
        Me.Button_63.UseVisualStyleBackColor = True
        'Button_62
        Me.Button_62.Location = New System.Drawing.Point(465, 41)
        Me.Button_62.Name = "Button_62"
        Me.Button_62.Size = New System.Drawing.Size(35, 25)
        Me.Button_62.TabIndex = 39
        Me.Button_62.Text = "62"
        Me.Button_62.UseVisualStyleBackColor = True
        'Button_61
        Me.Button_61.Location = New System.Drawing.Point(427, 41)
        Me.Button_61.Name = "Button_61"
        Me.Button_61.Size = New System.Drawing.Size(35, 25)
        Me.Button_61.TabIndex = 38
        Me.Button_61.Text = "61"
        Me.Button_61.UseVisualStyleBackColor = True
        'Button_60
        Me.Button_60.Location = New System.Drawing.Point(389, 41)
        Me.Button_60.Name = "Button_60"
        Me.Button_60.Size = New System.Drawing.Size(35, 25)
        Me.Button_60.TabIndex = 37
        Me.Button_60.Text = "60"
        Me.Button_60.UseVisualStyleBackColor = True
        'Button_59
        Me.Button_59.Location = New System.Drawing.Point(351, 41)
        Me.Button_59.Name = "Button_59"
        Me.Button_59.Size = New System.Drawing.Size(35, 25)
        Me.Button_59.TabIndex = 36
        Me.Button_59.Text = "59"
        Me.Button_59.UseVisualStyleBackColor = True
        'Button_58
        Me.Button_58.Location = New System.Drawing.Point(313, 41)
        Me.Button_58.Name = "Button_58"
        Me.Button_58.Size = New System.Drawing.Size(35, 25)
        Me.Button_58.TabIndex = 35
        Me.Button_58.Text = "58"
        Me.Button_58.UseVisualStyleBackColor = True
        'Button_57
        Me.Button_57.Location = New System.Drawing.Point(275, 41)
        Me.Button_57.Name = "Button_57"
        Me.Button_57.Size = New System.Drawing.Size(35, 25)
        Me.Button_57.TabIndex = 34
        Me.Button_57.Text = "57"
        Me.Button_57.UseVisualStyleBackColor = True
        'Button_56
        Me.Button_56.Location = New System.Drawing.Point(237, 41)
        Me.Button_56.Name = "Button_56"
        Me.Button_56.Size = New System.Drawing.Size(35, 25)
        Me.Button_56.TabIndex = 33
        Me.Button_56.Text = "56"
        Me.Button_56.UseVisualStyleBackColor = True
        'Button_55
        Me.Button_55.Location = New System.Drawing.Point(199, 41)
        Me.Button_55.Name = "Button_55"
        Me.Button_55.Size = New System.Drawing.Size(35, 25)
        Me.Button_55.TabIndex = 32
        Me.Button_55.Text = "55"
        Me.Button_55.UseVisualStyleBackColor = True
        'Button_54
        Me.Button_54.Location = New System.Drawing.Point(161, 41)
        Me.Button_54.Name = "Button_54"
        Me.Button_54.Size = New System.Drawing.Size(35, 25)
        Me.Button_54.TabIndex = 31
        Me.Button_54.Text = "54"
        Me.Button_54.UseVisualStyleBackColor = True
        'Button_53
        Me.Button_53.Location = New System.Drawing.Point(123, 41)
        Me.Button_53.Name = "Button_53"
        Me.Button_53.Size = New System.Drawing.Size(35, 25)
        Me.Button_53.TabIndex = 30
        Me.Button_53.Text = "53"
        Me.Button_53.UseVisualStyleBackColor = True
        'Button_52
        Me.Button_52.Location = New System.Drawing.Point(85, 41)
        Me.Button_52.Name = "Button_52"
        Me.Button_52.Size = New System.Drawing.Size(35, 25)
        Me.Button_52.TabIndex = 29
        Me.Button_52.Text = "52"
        Me.Button_52.UseVisualStyleBackColor = True
        'Button_76
        Me.Button_76.Location = New System.Drawing.Point(237, 70)
        Me.Button_76.Name = "Button_76"
        Me.Button_76.Size = New System.Drawing.Size(35, 25)
        Me.Button_76.TabIndex = 52
        Me.Button_76.Text = "76"
        Me.Button_76.UseVisualStyleBackColor = True
        'Button_75
        Me.Button_75.Location = New System.Drawing.Point(199, 70)
        Me.Button_75.Name = "Button_75"
        Me.Button_75.Size = New System.Drawing.Size(35, 25)
        Me.Button_75.TabIndex = 51
        Me.Button_75.Text = "75"
        Me.Button_75.UseVisualStyleBackColor = True
        'Button_74
        Me.Button_74.Location = New System.Drawing.Point(161, 70)
        Me.Button_74.Name = "Button_74"
        Me.Button_74.Size = New System.Drawing.Size(35, 25)
        Me.Button_74.TabIndex = 50
        Me.Button_74.Text = "74"
        Me.Button_74.UseVisualStyleBackColor = True
        'Button_73
        Me.Button_73.Location = New System.Drawing.Point(123, 70)
        Me.Button_73.Name = "Button_73"
        Me.Button_73.Size = New System.Drawing.Size(35, 25)
        Me.Button_73.TabIndex = 49
        Me.Button_73.Text = "73"
        Me.Button_73.UseVisualStyleBackColor = True
        'Button_72
        Me.Button_72.Location = New System.Drawing.Point(85, 70)
        Me.Button_72.Name = "Button_72"
        Me.Button_72.Size = New System.Drawing.Size(35, 25)
        Me.Button_72.TabIndex = 48
        Me.Button_72.Text = "72"
        Me.Button_72.UseVisualStyleBackColor = True
        'Button_71
        Me.Button_71.Location = New System.Drawing.Point(47, 70)
        Me.Button_71.Name = "Button_71"
        Me.Button_71.Size = New System.Drawing.Size(35, 25)
        Me.Button_71.TabIndex = 47
        Me.Button_71.Text = "71"
        Me.Button_71.UseVisualStyleBackColor = True
        'Button_70
        Me.Button_70.Location = New System.Drawing.Point(9, 70)
        Me.Button_70.Name = "Button_70"
        Me.Button_70.Size = New System.Drawing.Size(35, 25)
        Me.Button_70.TabIndex = 46
        Me.Button_70.Text = "70"
        Me.Button_70.UseVisualStyleBackColor = True
        'Button_69
        Me.Button_69.Location = New System.Drawing.Point(731, 41)
        Me.Button_69.Name = "Button_69"
        Me.Button_69.Size = New System.Drawing.Size(35, 25)
        Me.Button_69.TabIndex = 45
        Me.Button_69.Text = "69"
        Me.Button_69.UseVisualStyleBackColor = True
        'Button_68
        Me.Button_68.Location = New System.Drawing.Point(693, 41)
        Me.Button_68.Name = "Button_68"
        Me.Button_68.Size = New System.Drawing.Size(35, 25)
        Me.Button_68.TabIndex = 44
        Me.Button_68.Text = "68"
        Me.Button_68.UseVisualStyleBackColor = True
        'Button_67
        Me.Button_67.Location = New System.Drawing.Point(655, 41)
        Me.Button_67.Name = "Button_67"
        Me.Button_67.Size = New System.Drawing.Size(35, 25)
        Me.Button_67.TabIndex = 43
        Me.Button_67.Text = "67"
        Me.Button_67.UseVisualStyleBackColor = True
        'Button_65
        Me.Button_65.Location = New System.Drawing.Point(579, 41)
        Me.Button_65.Name = "Button_65"
        Me.Button_65.Size = New System.Drawing.Size(35, 25)
        Me.Button_65.TabIndex = 42
        Me.Button_65.Text = "65"
        Me.Button_65.UseVisualStyleBackColor = True
        'Button_64
        Me.Button_64.Location = New System.Drawing.Point(541, 41)
        Me.Button_64.Name = "Button_64"
        Me.Button_64.Size = New System.Drawing.Size(35, 25)
        Me.Button_64.TabIndex = 41
        Me.Button_64.Text = "64"
        Me.Button_64.UseVisualStyleBackColor = True
        'Button_88
        Me.Button_88.Location = New System.Drawing.Point(693, 70)
        Me.Button_88.Name = "Button_88"
        Me.Button_88.Size = New System.Drawing.Size(35, 25)
        Me.Button_88.TabIndex = 64
        Me.Button_88.Text = "88"
        Me.Button_88.UseVisualStyleBackColor = True
        'Button_87
        Me.Button_87.Location = New System.Drawing.Point(655, 70)
        Me.Button_87.Name = "Button_87"
        Me.Button_87.Size = New System.Drawing.Size(35, 25)
        Me.Button_87.TabIndex = 63
        Me.Button_87.Text = "87"
        Me.Button_87.UseVisualStyleBackColor = True
        'Button_86
        Me.Button_86.Location = New System.Drawing.Point(617, 70)
        Me.Button_86.Name = "Button_86"
        Me.Button_86.Size = New System.Drawing.Size(35, 25)
        Me.Button_86.TabIndex = 62
        Me.Button_86.Text = "86"
        Me.Button_86.UseVisualStyleBackColor = True
        'Button_85
        Me.Button_85.Location = New System.Drawing.Point(579, 70)
        Me.Button_85.Name = "Button_85"
        Me.Button_85.Size = New System.Drawing.Size(35, 25)
        Me.Button_85.TabIndex = 61
        Me.Button_85.Text = "85"
        Me.Button_85.UseVisualStyleBackColor = True
        'Button_84
        Me.Button_84.Location = New System.Drawing.Point(541, 70)
        Me.Button_84.Name = "Button_84"
        Me.Button_84.Size = New System.Drawing.Size(35, 25)
        Me.Button_84.TabIndex = 60
        Me.Button_84.Text = "84"
        Me.Button_84.UseVisualStyleBackColor = True
        'Button_83
        Me.Button_83.Location = New System.Drawing.Point(503, 70)
        Me.Button_83.Name = "Button_83"
        Me.Button_83.Size = New System.Drawing.Size(35, 25)
        Me.Button_83.TabIndex = 59
        Me.Button_83.Text = "83"
        Me.Button_83.UseVisualStyleBackColor = True
        'Button_82
        Me.Button_82.Location = New System.Drawing.Point(465, 70)
        Me.Button_82.Name = "Button_82"
        Me.Button_82.Size = New System.Drawing.Size(35, 25)
        Me.Button_82.TabIndex = 58
        Me.Button_82.Text = "82"
        Me.Button_82.UseVisualStyleBackColor = True
        'Button_81
        Me.Button_81.Location = New System.Drawing.Point(427, 70)
        Me.Button_81.Name = "Button_81"
        Me.Button_81.Size = New System.Drawing.Size(35, 25)
        Me.Button_81.TabIndex = 57
        Me.Button_81.Text = "81"
        Me.Button_81.UseVisualStyleBackColor = True
        'Button_80
        Me.Button_80.Location = New System.Drawing.Point(389, 70)
        Me.Button_80.Name = "Button_80"
        Me.Button_80.Size = New System.Drawing.Size(35, 25)
        Me.Button_80.TabIndex = 56
        Me.Button_80.Text = "80"
        Me.Button_80.UseVisualStyleBackColor = True
        'Button_79
        Me.Button_79.Location = New System.Drawing.Point(351, 70)
        Me.Button_79.Name = "Button_79"
        Me.Button_79.Size = New System.Drawing.Size(35, 25)
        Me.Button_79.TabIndex = 55
        Me.Button_79.Text = "79"
        Me.Button_79.UseVisualStyleBackColor = True
        'Button_78
        Me.Button_78.Location = New System.Drawing.Point(313, 70)
        Me.Button_78.Name = "Button_78"
        Me.Button_78.Size = New System.Drawing.Size(35, 25)
        Me.Button_78.TabIndex = 54
        Me.Button_78.Text = "78"
        Me.Button_78.UseVisualStyleBackColor = True
        'Button_77
        Me.Button_77.Location = New System.Drawing.Point(275, 70)
        Me.Button_77.Name = "Button_77"
        Me.Button_77.Size = New System.Drawing.Size(35, 25)
        Me.Button_77.TabIndex = 53
        Me.Button_77.Text = "77"
        Me.Button_77.UseVisualStyleBackColor = True
        'Button_100
        Me.Button_100.Location = New System.Drawing.Point(389, 99)
        Me.Button_100.Name = "Button_100"
        Me.Button_100.Size = New System.Drawing.Size(35, 25)
        Me.Button_100.TabIndex = 76
        Me.Button_100.Text = "100"
        Me.Button_100.UseVisualStyleBackColor = True
        'Button_99
        Me.Button_99.Location = New System.Drawing.Point(351, 99)
        Me.Button_99.Name = "Button_99"
        Me.Button_99.Size = New System.Drawing.Size(35, 25)
        Me.Button_99.TabIndex = 75
        Me.Button_99.Text = "99"
        Me.Button_99.UseVisualStyleBackColor = True
        'Button_98
        Me.Button_98.Location = New System.Drawing.Point(313, 99)
        Me.Button_98.Name = "Button_98"
        Me.Button_98.Size = New System.Drawing.Size(35, 25)
        Me.Button_98.TabIndex = 74
        Me.Button_98.Text = "98"
        Me.Button_98.UseVisualStyleBackColor = True
        'Button_97
        Me.Button_97.Location = New System.Drawing.Point(275, 99)
        Me.Button_97.Name = "Button_97"
        Me.Button_97.Size = New System.Drawing.Size(35, 25)
        Me.Button_97.TabIndex = 73
        Me.Button_97.Text = "97"
        Me.Button_97.UseVisualStyleBackColor = True
        'Button_96
        Me.Button_96.Location = New System.Drawing.Point(237, 99)
        Me.Button_96.Name = "Button_96"
        Me.Button_96.Size = New System.Drawing.Size(35, 25)
        Me.Button_96.TabIndex = 72
        Me.Button_96.Text = "96"
        Me.Button_96.UseVisualStyleBackColor = True
        'Button_95
        Me.Button_95.Location = New System.Drawing.Point(199, 99)
        Me.Button_95.Name = "Button_95"
        Me.Button_95.Size = New System.Drawing.Size(35, 25)
        Me.Button_95.TabIndex = 71
        Me.Button_95.Text = "95"
        Me.Button_95.UseVisualStyleBackColor = True
        'Button_94
        Me.Button_94.Location = New System.Drawing.Point(161, 99)
        Me.Button_94.Name = "Button_94"
        Me.Button_94.Size = New System.Drawing.Size(35, 25)
        Me.Button_94.TabIndex = 70
        Me.Button_94.Text = "94"
        Me.Button_94.UseVisualStyleBackColor = True
        'Button_93
        Me.Button_93.Location = New System.Drawing.Point(123, 99)
        Me.Button_93.Name = "Button_93"
        Me.Button_93.Size = New System.Drawing.Size(35, 25)
        Me.Button_93.TabIndex = 69
        Me.Button_93.Text = "93"
        Me.Button_93.UseVisualStyleBackColor = True
        'Button_92
        Me.Button_92.Location = New System.Drawing.Point(85, 99)
        Me.Button_92.Name = "Button_92"
        Me.Button_92.Size = New System.Drawing.Size(35, 25)
        Me.Button_92.TabIndex = 68
        Me.Button_92.Text = "92"
        Me.Button_92.UseVisualStyleBackColor = True
        'Button_91
        Me.Button_91.Location = New System.Drawing.Point(47, 99)
        Me.Button_91.Name = "Button_91"
        Me.Button_91.Size = New System.Drawing.Size(35, 25)
        Me.Button_91.TabIndex = 67
        Me.Button_91.Text = "91"
        Me.Button_91.UseVisualStyleBackColor = True
        'Button_90
        Me.Button_90.Location = New System.Drawing.Point(9, 99)
        Me.Button_90.Name = "Button_90"
        Me.Button_90.Size = New System.Drawing.Size(35, 25)
        Me.Button_90.TabIndex = 66
        Me.Button_90.Text = "90"
        Me.Button_90.UseVisualStyleBackColor = True
        'Button_89
        Me.Button_89.Location = New System.Drawing.Point(731, 70)
        Me.Button_89.Name = "Button_89"
        Me.Button_89.Size = New System.Drawing.Size(35, 25)
        Me.Button_89.TabIndex = 65
        Me.Button_89.Text = "89"
        Me.Button_89.UseVisualStyleBackColor = True
        'Button_112
        Me.Button_112.Location = New System.Drawing.Point(85, 128)
        Me.Button_112.Name = "Button_112"
        Me.Button_112.Size = New System.Drawing.Size(35, 25)
        Me.Button_112.TabIndex = 88
        Me.Button_112.Text = "112"
        Me.Button_112.UseVisualStyleBackColor = True
        'Button_111
        Me.Button_111.Location = New System.Drawing.Point(47, 128)
        Me.Button_111.Name = "Button_111"
        Me.Button_111.Size = New System.Drawing.Size(35, 25)
        Me.Button_111.TabIndex = 87
        Me.Button_111.Text = "111"
        Me.Button_111.UseVisualStyleBackColor = True
        'Button_110
        Me.Button_110.Location = New System.Drawing.Point(9, 128)
        Me.Button_110.Name = "Button_110"
        Me.Button_110.Size = New System.Drawing.Size(35, 25)
        Me.Button_110.TabIndex = 86
        Me.Button_110.Text = "110"
        Me.Button_110.UseVisualStyleBackColor = True
        'Button_109
        Me.Button_109.Location = New System.Drawing.Point(731, 99)
        Me.Button_109.Name = "Button_109"
        Me.Button_109.Size = New System.Drawing.Size(35, 25)
        Me.Button_109.TabIndex = 85
        Me.Button_109.Text = "109"
        Me.Button_109.UseVisualStyleBackColor = True
        'Button_108
        Me.Button_108.Location = New System.Drawing.Point(693, 99)
        Me.Button_108.Name = "Button_108"
        Me.Button_108.Size = New System.Drawing.Size(35, 25)
        Me.Button_108.TabIndex = 84
        Me.Button_108.Text = "108"
        Me.Button_108.UseVisualStyleBackColor = True
        'Button_107
        Me.Button_107.Location = New System.Drawing.Point(655, 99)
        Me.Button_107.Name = "Button_107"
        Me.Button_107.Size = New System.Drawing.Size(35, 25)
        Me.Button_107.TabIndex = 83
        Me.Button_107.Text = "107"
        Me.Button_107.UseVisualStyleBackColor = True
        'Button_106
        Me.Button_106.Location = New System.Drawing.Point(617, 99)
        Me.Button_106.Name = "Button_106"
        Me.Button_106.Size = New System.Drawing.Size(35, 25)
        Me.Button_106.TabIndex = 82
        Me.Button_106.Text = "106"
        Me.Button_106.UseVisualStyleBackColor = True
        'Button_105
        Me.Button_105.Location = New System.Drawing.Point(579, 99)
        Me.Button_105.Name = "Button_105"
        Me.Button_105.Size = New System.Drawing.Size(35, 25)
        Me.Button_105.TabIndex = 81
        Me.Button_105.Text = "105"
        Me.Button_105.UseVisualStyleBackColor = True
        'Button_104
        Me.Button_104.Location = New System.Drawing.Point(541, 99)
        Me.Button_104.Name = "Button_104"
        Me.Button_104.Size = New System.Drawing.Size(35, 25)
        Me.Button_104.TabIndex = 80
        Me.Button_104.Text = "104"
        Me.Button_104.UseVisualStyleBackColor = True
        'Button_103
        Me.Button_103.Location = New System.Drawing.Point(503, 99)
        Me.Button_103.Name = "Button_103"
        Me.Button_103.Size = New System.Drawing.Size(35, 25)
        Me.Button_103.TabIndex = 79
        Me.Button_103.Text = "103"
        Me.Button_103.UseVisualStyleBackColor = True
        'Button_102
        Me.Button_102.Location = New System.Drawing.Point(465, 99)
        Me.Button_102.Name = "Button_102"
        Me.Button_102.Size = New System.Drawing.Size(35, 25)
        Me.Button_102.TabIndex = 78
        Me.Button_102.Text = "102"
        Me.Button_102.UseVisualStyleBackColor = True
        'Button_101
        Me.Button_101.Location = New System.Drawing.Point(427, 99)
        Me.Button_101.Name = "Button_101"
        Me.Button_101.Size = New System.Drawing.Size(35, 25)
        Me.Button_101.TabIndex = 77
        Me.Button_101.Text = "101"
        Me.Button_101.UseVisualStyleBackColor = True
        'Button_124
        Me.Button_124.Location = New System.Drawing.Point(541, 128)
        Me.Button_124.Name = "Button_124"
        Me.Button_124.Size = New System.Drawing.Size(35, 25)
        Me.Button_124.TabIndex = 100
        Me.Button_124.Text = "124"
        Me.Button_124.UseVisualStyleBackColor = True
        'Button_123
        Me.Button_123.Location = New System.Drawing.Point(503, 128)
        Me.Button_123.Name = "Button_123"
        Me.Button_123.Size = New System.Drawing.Size(35, 25)
        Me.Button_123.TabIndex = 99
        Me.Button_123.Text = "123"
        Me.Button_123.UseVisualStyleBackColor = True
        'Button_122
        Me.Button_122.Location = New System.Drawing.Point(465, 128)
        Me.Button_122.Name = "Button_122"
        Me.Button_122.Size = New System.Drawing.Size(35, 25)
        Me.Button_122.TabIndex = 98
        Me.Button_122.Text = "122"
        Me.Button_122.UseVisualStyleBackColor = True
        'Button_121
        Me.Button_121.Location = New System.Drawing.Point(427, 128)
        Me.Button_121.Name = "Button_121"
        Me.Button_121.Size = New System.Drawing.Size(35, 25)
        Me.Button_121.TabIndex = 97
        Me.Button_121.Text = "121"
        Me.Button_121.UseVisualStyleBackColor = True
        'Button_120
        Me.Button_120.Location = New System.Drawing.Point(389, 128)
        Me.Button_120.Name = "Button_120"
        Me.Button_120.Size = New System.Drawing.Size(35, 25)
        Me.Button_120.TabIndex = 96
        Me.Button_120.Text = "120"
        Me.Button_120.UseVisualStyleBackColor = True
        'Button_119
        Me.Button_119.Location = New System.Drawing.Point(351, 128)
        Me.Button_119.Name = "Button_119"
        Me.Button_119.Size = New System.Drawing.Size(35, 25)
        Me.Button_119.TabIndex = 95
        Me.Button_119.Text = "119"
        Me.Button_119.UseVisualStyleBackColor = True
        'Button_118
        Me.Button_118.Location = New System.Drawing.Point(313, 128)
        Me.Button_118.Name = "Button_118"
        Me.Button_118.Size = New System.Drawing.Size(35, 25)
        Me.Button_118.TabIndex = 94
        Me.Button_118.Text = "118"
        Me.Button_118.UseVisualStyleBackColor = True
        'Button_117
        Me.Button_117.Location = New System.Drawing.Point(275, 128)
        Me.Button_117.Name = "Button_117"
        Me.Button_117.Size = New System.Drawing.Size(35, 25)
        Me.Button_117.TabIndex = 93
        Me.Button_117.Text = "117"
        Me.Button_117.UseVisualStyleBackColor = True
        'Button_116
        Me.Button_116.Location = New System.Drawing.Point(237, 128)
        Me.Button_116.Name = "Button_116"
        Me.Button_116.Size = New System.Drawing.Size(35, 25)
        Me.Button_116.TabIndex = 92
        Me.Button_116.Text = "116"
        Me.Button_116.UseVisualStyleBackColor = True
        'Button_115
        Me.Button_115.Location = New System.Drawing.Point(199, 128)
        Me.Button_115.Name = "Button_115"
        Me.Button_115.Size = New System.Drawing.Size(35, 25)
        Me.Button_115.TabIndex = 91
        Me.Button_115.Text = "115"
        Me.Button_115.UseVisualStyleBackColor = True
        'Button_114
        Me.Button_114.Location = New System.Drawing.Point(161, 128)
        Me.Button_114.Name = "Button_114"
        Me.Button_114.Size = New System.Drawing.Size(35, 25)
        Me.Button_114.TabIndex = 90
        Me.Button_114.Text = "114"
        Me.Button_114.UseVisualStyleBackColor = True
        'Button_113
        Me.Button_113.Location = New System.Drawing.Point(123, 128)
        Me.Button_113.Name = "Button_113"
        Me.Button_113.Size = New System.Drawing.Size(35, 25)
        Me.Button_113.TabIndex = 89
        Me.Button_113.Text = "113"
        Me.Button_113.UseVisualStyleBackColor = True
        'Button_136
        Me.Button_136.Location = New System.Drawing.Point(237, 157)
        Me.Button_136.Name = "Button_136"
        Me.Button_136.Size = New System.Drawing.Size(35, 25)
        Me.Button_136.TabIndex = 112
        Me.Button_136.Text = "136"
        Me.Button_136.UseVisualStyleBackColor = True
        'Button_135
        Me.Button_135.Location = New System.Drawing.Point(199, 157)
        Me.Button_135.Name = "Button_135"
        Me.Button_135.Size = New System.Drawing.Size(35, 25)
        Me.Button_135.TabIndex = 111
        Me.Button_135.Text = "135"
        Me.Button_135.UseVisualStyleBackColor = True
        'Button_134
        Me.Button_134.Location = New System.Drawing.Point(161, 157)
        Me.Button_134.Name = "Button_134"
        Me.Button_134.Size = New System.Drawing.Size(35, 25)
        Me.Button_134.TabIndex = 110
        Me.Button_134.Text = "134"
        Me.Button_134.UseVisualStyleBackColor = True
        'Button_133
        Me.Button_133.Location = New System.Drawing.Point(123, 157)
        Me.Button_133.Name = "Button_133"
        Me.Button_133.Size = New System.Drawing.Size(35, 25)
        Me.Button_133.TabIndex = 109
        Me.Button_133.Text = "133"
        Me.Button_133.UseVisualStyleBackColor = True
        'Button_132
        Me.Button_132.Location = New System.Drawing.Point(85, 157)
        Me.Button_132.Name = "Button_132"
        Me.Button_132.Size = New System.Drawing.Size(35, 25)
        Me.Button_132.TabIndex = 108
        Me.Button_132.Text = "132"
        Me.Button_132.UseVisualStyleBackColor = True
        'Button_131
        Me.Button_131.Location = New System.Drawing.Point(47, 157)
        Me.Button_131.Name = "Button_131"
        Me.Button_131.Size = New System.Drawing.Size(35, 25)
        Me.Button_131.TabIndex = 107
        Me.Button_131.Text = "131"
        Me.Button_131.UseVisualStyleBackColor = True
        'Button_130
        Me.Button_130.Location = New System.Drawing.Point(9, 157)
        Me.Button_130.Name = "Button_130"
        Me.Button_130.Size = New System.Drawing.Size(35, 25)
        Me.Button_130.TabIndex = 106
        Me.Button_130.Text = "130"
        Me.Button_130.UseVisualStyleBackColor = True
        'Button_129
        Me.Button_129.Location = New System.Drawing.Point(731, 128)
        Me.Button_129.Name = "Button_129"
        Me.Button_129.Size = New System.Drawing.Size(35, 25)
        Me.Button_129.TabIndex = 105
        Me.Button_129.Text = "129"
        Me.Button_129.UseVisualStyleBackColor = True
        'Button_128
        Me.Button_128.Location = New System.Drawing.Point(693, 128)
        Me.Button_128.Name = "Button_128"
        Me.Button_128.Size = New System.Drawing.Size(35, 25)
        Me.Button_128.TabIndex = 104
        Me.Button_128.Text = "128"
        Me.Button_128.UseVisualStyleBackColor = True
        'Button_127
        Me.Button_127.Location = New System.Drawing.Point(655, 128)
        Me.Button_127.Name = "Button_127"
        Me.Button_127.Size = New System.Drawing.Size(35, 25)
        Me.Button_127.TabIndex = 103
        Me.Button_127.Text = "127"
        Me.Button_127.UseVisualStyleBackColor = True
        'Button_126
        Me.Button_126.Location = New System.Drawing.Point(617, 128)
        Me.Button_126.Name = "Button_126"
        Me.Button_126.Size = New System.Drawing.Size(35, 25)
        Me.Button_126.TabIndex = 102
        Me.Button_126.Text = "126"
        Me.Button_126.UseVisualStyleBackColor = True
        'Button_125
        Me.Button_125.Location = New System.Drawing.Point(579, 128)
        Me.Button_125.Name = "Button_125"
        Me.Button_125.Size = New System.Drawing.Size(35, 25)
        Me.Button_125.TabIndex = 101
        Me.Button_125.Text = "125"
        Me.Button_125.UseVisualStyleBackColor = True
        'Button_139
        Me.Button_139.Location = New System.Drawing.Point(351, 157)
        Me.Button_139.Name = "Button_139"
        Me.Button_139.Size = New System.Drawing.Size(35, 25)
        Me.Button_139.TabIndex = 115
        Me.Button_139.Text = "139"
        Me.Button_139.UseVisualStyleBackColor = True
        'Button_138
        Me.Button_138.Location = New System.Drawing.Point(313, 157)
        Me.Button_138.Name = "Button_138"
        Me.Button_138.Size = New System.Drawing.Size(35, 25)
        Me.Button_138.TabIndex = 114
        Me.Button_138.Text = "138"
        Me.Button_138.UseVisualStyleBackColor = True
        'Button_137
        Me.Button_137.Location = New System.Drawing.Point(275, 157)
        Me.Button_137.Name = "Button_137"
        Me.Button_137.Size = New System.Drawing.Size(35, 25)
        Me.Button_137.TabIndex = 113
        Me.Button_137.Text = "137"
        Me.Button_137.UseVisualStyleBackColor = True
        'Button_212
        Me.Button_212.Location = New System.Drawing.Point(84, 273)
        Me.Button_212.Name = "Button_212"
        Me.Button_212.Size = New System.Drawing.Size(35, 25)
        Me.Button_212.TabIndex = 187
        Me.Button_212.Text = "212"
        Me.Button_212.UseVisualStyleBackColor = True
        'Button_211
        Me.Button_211.Location = New System.Drawing.Point(46, 273)
        Me.Button_211.Name = "Button_211"
        Me.Button_211.Size = New System.Drawing.Size(35, 25)
        Me.Button_211.TabIndex = 186
        Me.Button_211.Text = "211"
        Me.Button_211.UseVisualStyleBackColor = True
        'Button_210
        Me.Button_210.Location = New System.Drawing.Point(8, 273)
        Me.Button_210.Name = "Button_210"
        Me.Button_210.Size = New System.Drawing.Size(35, 25)
        Me.Button_210.TabIndex = 185
        Me.Button_210.Text = "210"
        Me.Button_210.UseVisualStyleBackColor = True
        'Button_209
        Me.Button_209.Location = New System.Drawing.Point(731, 244)
        Me.Button_209.Name = "Button_209"
        Me.Button_209.Size = New System.Drawing.Size(35, 25)
        Me.Button_209.TabIndex = 184
        Me.Button_209.Text = "209"
        Me.Button_209.UseVisualStyleBackColor = True
        'Button_208
        Me.Button_208.Location = New System.Drawing.Point(693, 244)
        Me.Button_208.Name = "Button_208"
        Me.Button_208.Size = New System.Drawing.Size(35, 25)
        Me.Button_208.TabIndex = 183
        Me.Button_208.Text = "208"
        Me.Button_208.UseVisualStyleBackColor = True
        'Button_207
        Me.Button_207.Location = New System.Drawing.Point(655, 244)
        Me.Button_207.Name = "Button_207"
        Me.Button_207.Size = New System.Drawing.Size(35, 25)
        Me.Button_207.TabIndex = 182
        Me.Button_207.Text = "207"
        Me.Button_207.UseVisualStyleBackColor = True
        'Button_206
        Me.Button_206.Location = New System.Drawing.Point(617, 244)
        Me.Button_206.Name = "Button_206"
        Me.Button_206.Size = New System.Drawing.Size(35, 25)
        Me.Button_206.TabIndex = 181
        Me.Button_206.Text = "206"
        Me.Button_206.UseVisualStyleBackColor = True
        'Button_205
        Me.Button_205.Location = New System.Drawing.Point(579, 244)
        Me.Button_205.Name = "Button_205"
        Me.Button_205.Size = New System.Drawing.Size(35, 25)
        Me.Button_205.TabIndex = 180
        Me.Button_205.Text = "205"
        Me.Button_205.UseVisualStyleBackColor = True
        'Button_204
        Me.Button_204.Location = New System.Drawing.Point(541, 244)
        Me.Button_204.Name = "Button_204"
        Me.Button_204.Size = New System.Drawing.Size(35, 25)
        Me.Button_204.TabIndex = 179
        Me.Button_204.Text = "204"
        Me.Button_204.UseVisualStyleBackColor = True
        'Button_203
        Me.Button_203.Location = New System.Drawing.Point(503, 244)
        Me.Button_203.Name = "Button_203"
        Me.Button_203.Size = New System.Drawing.Size(35, 25)
        Me.Button_203.TabIndex = 178
        Me.Button_203.Text = "203"
        Me.Button_203.UseVisualStyleBackColor = True
        'Button_202
        Me.Button_202.Location = New System.Drawing.Point(465, 244)
        Me.Button_202.Name = "Button_202"
        Me.Button_202.Size = New System.Drawing.Size(35, 25)
        Me.Button_202.TabIndex = 177
        Me.Button_202.Text = "202"
        Me.Button_202.UseVisualStyleBackColor = True
        'Button_201
        Me.Button_201.Location = New System.Drawing.Point(427, 244)
        Me.Button_201.Name = "Button_201"
        Me.Button_201.Size = New System.Drawing.Size(35, 25)
        Me.Button_201.TabIndex = 176
        Me.Button_201.Text = "201"
        Me.Button_201.UseVisualStyleBackColor = True
        'Button_200
        Me.Button_200.Location = New System.Drawing.Point(389, 244)
        Me.Button_200.Name = "Button_200"
        Me.Button_200.Size = New System.Drawing.Size(35, 25)
        Me.Button_200.TabIndex = 175
        Me.Button_200.Text = "200"
        Me.Button_200.UseVisualStyleBackColor = True
        'Button_199
        Me.Button_199.Location = New System.Drawing.Point(351, 244)
        Me.Button_199.Name = "Button_199"
        Me.Button_199.Size = New System.Drawing.Size(35, 25)
        Me.Button_199.TabIndex = 174
        Me.Button_199.Text = "199"
        Me.Button_199.UseVisualStyleBackColor = True
        'Button_198
        Me.Button_198.Location = New System.Drawing.Point(313, 244)
        Me.Button_198.Name = "Button_198"
        Me.Button_198.Size = New System.Drawing.Size(35, 25)
        Me.Button_198.TabIndex = 173
        Me.Button_198.Text = "198"
        Me.Button_198.UseVisualStyleBackColor = True
        'Button_197
        Me.Button_197.Location = New System.Drawing.Point(275, 244)
        Me.Button_197.Name = "Button_197"
        Me.Button_197.Size = New System.Drawing.Size(35, 25)
        Me.Button_197.TabIndex = 172
        Me.Button_197.Text = "197"
        Me.Button_197.UseVisualStyleBackColor = True
        'Button_196
        Me.Button_196.Location = New System.Drawing.Point(237, 244)
        Me.Button_196.Name = "Button_196"
        Me.Button_196.Size = New System.Drawing.Size(35, 25)
        Me.Button_196.TabIndex = 171
        Me.Button_196.Text = "196"
        Me.Button_196.UseVisualStyleBackColor = True
        'Button_195
        Me.Button_195.Location = New System.Drawing.Point(199, 244)
        Me.Button_195.Name = "Button_195"
        Me.Button_195.Size = New System.Drawing.Size(35, 25)
        Me.Button_195.TabIndex = 170
        Me.Button_195.Text = "195"
        Me.Button_195.UseVisualStyleBackColor = True
        'Button_194
        Me.Button_194.Location = New System.Drawing.Point(161, 244)
        Me.Button_194.Name = "Button_194"
        Me.Button_194.Size = New System.Drawing.Size(35, 25)
        Me.Button_194.TabIndex = 169
        Me.Button_194.Text = "194"
        Me.Button_194.UseVisualStyleBackColor = True
        'Button_193
        Me.Button_193.Location = New System.Drawing.Point(123, 244)
        Me.Button_193.Name = "Button_193"
        Me.Button_193.Size = New System.Drawing.Size(35, 25)
        Me.Button_193.TabIndex = 168
        Me.Button_193.Text = "193"
        Me.Button_193.UseVisualStyleBackColor = True
        'Button_192
        Me.Button_192.Location = New System.Drawing.Point(85, 244)
        Me.Button_192.Name = "Button_192"
        Me.Button_192.Size = New System.Drawing.Size(35, 25)
        Me.Button_192.TabIndex = 167
        Me.Button_192.Text = "192"
        Me.Button_192.UseVisualStyleBackColor = True
        'Button_191
        Me.Button_191.Location = New System.Drawing.Point(47, 244)
        Me.Button_191.Name = "Button_191"
        Me.Button_191.Size = New System.Drawing.Size(35, 25)
        Me.Button_191.TabIndex = 166
        Me.Button_191.Text = "191"
        Me.Button_191.UseVisualStyleBackColor = True
        'Button_190
        Me.Button_190.Location = New System.Drawing.Point(9, 244)
        Me.Button_190.Name = "Button_190"
        Me.Button_190.Size = New System.Drawing.Size(35, 25)
        Me.Button_190.TabIndex = 165
        Me.Button_190.Text = "190"
        Me.Button_190.UseVisualStyleBackColor = True
        'Button_189
        Me.Button_189.Location = New System.Drawing.Point(731, 215)
        Me.Button_189.Name = "Button_189"
        Me.Button_189.Size = New System.Drawing.Size(35, 25)
        Me.Button_189.TabIndex = 164
        Me.Button_189.Text = "189"
        Me.Button_189.UseVisualStyleBackColor = True
        'Button_188
        Me.Button_188.Location = New System.Drawing.Point(693, 215)
        Me.Button_188.Name = "Button_188"
        Me.Button_188.Size = New System.Drawing.Size(35, 25)
        Me.Button_188.TabIndex = 163
        Me.Button_188.Text = "188"
        Me.Button_188.UseVisualStyleBackColor = True
        'Button_187
        Me.Button_187.Location = New System.Drawing.Point(655, 215)
        Me.Button_187.Name = "Button_187"
        Me.Button_187.Size = New System.Drawing.Size(35, 25)
        Me.Button_187.TabIndex = 162
        Me.Button_187.Text = "187"
        Me.Button_187.UseVisualStyleBackColor = True
        'Button_186
        Me.Button_186.Location = New System.Drawing.Point(617, 215)
        Me.Button_186.Name = "Button_186"
        Me.Button_186.Size = New System.Drawing.Size(35, 25)
        Me.Button_186.TabIndex = 161
        Me.Button_186.Text = "186"
        Me.Button_186.UseVisualStyleBackColor = True
        'Button_185
        Me.Button_185.Location = New System.Drawing.Point(579, 215)
        Me.Button_185.Name = "Button_185"
        Me.Button_185.Size = New System.Drawing.Size(35, 25)
        Me.Button_185.TabIndex = 160
        Me.Button_185.Text = "185"
        Me.Button_185.UseVisualStyleBackColor = True
        'Button_184
        Me.Button_184.Location = New System.Drawing.Point(541, 215)
        Me.Button_184.Name = "Button_184"
        Me.Button_184.Size = New System.Drawing.Size(35, 25)
        Me.Button_184.TabIndex = 159
        Me.Button_184.Text = "184"
        Me.Button_184.UseVisualStyleBackColor = True
        'Button_183
        Me.Button_183.Location = New System.Drawing.Point(503, 215)
        Me.Button_183.Name = "Button_183"
        Me.Button_183.Size = New System.Drawing.Size(35, 25)
        Me.Button_183.TabIndex = 158
        Me.Button_183.Text = "183"
        Me.Button_183.UseVisualStyleBackColor = True
        'Button_182
        Me.Button_182.Location = New System.Drawing.Point(465, 215)
        Me.Button_182.Name = "Button_182"
        Me.Button_182.Size = New System.Drawing.Size(35, 25)
        Me.Button_182.TabIndex = 157
        Me.Button_182.Text = "182"
        Me.Button_182.UseVisualStyleBackColor = True
        'Button_181
        Me.Button_181.Location = New System.Drawing.Point(427, 215)
        Me.Button_181.Name = "Button_181"
        Me.Button_181.Size = New System.Drawing.Size(35, 25)
        Me.Button_181.TabIndex = 156
        Me.Button_181.Text = "181"
        Me.Button_181.UseVisualStyleBackColor = True
        'Button_180
        Me.Button_180.Location = New System.Drawing.Point(389, 215)
        Me.Button_180.Name = "Button_180"
        Me.Button_180.Size = New System.Drawing.Size(35, 25)
        Me.Button_180.TabIndex = 155
        Me.Button_180.Text = "180"
        Me.Button_180.UseVisualStyleBackColor = True
        'Button_179
        Me.Button_179.Location = New System.Drawing.Point(351, 215)
        Me.Button_179.Name = "Button_179"
        Me.Button_179.Size = New System.Drawing.Size(35, 25)
        Me.Button_179.TabIndex = 154
        Me.Button_179.Text = "179"
        Me.Button_179.UseVisualStyleBackColor = True
        'Button_178
        Me.Button_178.Location = New System.Drawing.Point(313, 215)
        Me.Button_178.Name = "Button_178"
        Me.Button_178.Size = New System.Drawing.Size(35, 25)
        Me.Button_178.TabIndex = 153
        Me.Button_178.Text = "178"
        Me.Button_178.UseVisualStyleBackColor = True
        'Button_177
        Me.Button_177.Location = New System.Drawing.Point(275, 215)
        Me.Button_177.Name = "Button_177"
        Me.Button_177.Size = New System.Drawing.Size(35, 25)
        Me.Button_177.TabIndex = 152
        Me.Button_177.Text = "177"
        Me.Button_177.UseVisualStyleBackColor = True
        'Button_176
        Me.Button_176.Location = New System.Drawing.Point(237, 215)
        Me.Button_176.Name = "Button_176"
        Me.Button_176.Size = New System.Drawing.Size(35, 25)
        Me.Button_176.TabIndex = 151
        Me.Button_176.Text = "176"
        Me.Button_176.UseVisualStyleBackColor = True
        'Button_175
        Me.Button_175.Location = New System.Drawing.Point(199, 215)
        Me.Button_175.Name = "Button_175"
        Me.Button_175.Size = New System.Drawing.Size(35, 25)
        Me.Button_175.TabIndex = 150
        Me.Button_175.Text = "175"
        Me.Button_175.UseVisualStyleBackColor = True
        'Button_174
        Me.Button_174.Location = New System.Drawing.Point(161, 215)
        Me.Button_174.Name = "Button_174"
        Me.Button_174.Size = New System.Drawing.Size(35, 25)
        Me.Button_174.TabIndex = 149
        Me.Button_174.Text = "174"
        Me.Button_174.UseVisualStyleBackColor = True
        'Button_173
        Me.Button_173.Location = New System.Drawing.Point(123, 215)
        Me.Button_173.Name = "Button_173"
        Me.Button_173.Size = New System.Drawing.Size(35, 25)
        Me.Button_173.TabIndex = 148
        Me.Button_173.Text = "173"
        Me.Button_173.UseVisualStyleBackColor = True
        'Button_172
        Me.Button_172.Location = New System.Drawing.Point(85, 215)
        Me.Button_172.Name = "Button_172"
        Me.Button_172.Size = New System.Drawing.Size(35, 25)
        Me.Button_172.TabIndex = 147
        Me.Button_172.Text = "172"
        Me.Button_172.UseVisualStyleBackColor = True
        'Button_171
        Me.Button_171.Location = New System.Drawing.Point(47, 215)
        Me.Button_171.Name = "Button_171"
        Me.Button_171.Size = New System.Drawing.Size(35, 25)
        Me.Button_171.TabIndex = 146
        Me.Button_171.Text = "171"
        Me.Button_171.UseVisualStyleBackColor = True
        'Button_170
        Me.Button_170.Location = New System.Drawing.Point(9, 215)
        Me.Button_170.Name = "Button_170"
        Me.Button_170.Size = New System.Drawing.Size(35, 25)
        Me.Button_170.TabIndex = 145
        Me.Button_170.Text = "170"
        Me.Button_170.UseVisualStyleBackColor = True
        'Button_169
        Me.Button_169.Location = New System.Drawing.Point(731, 186)
        Me.Button_169.Name = "Button_169"
        Me.Button_169.Size = New System.Drawing.Size(35, 25)
        Me.Button_169.TabIndex = 144
        Me.Button_169.Text = "169"
        Me.Button_169.UseVisualStyleBackColor = True
        'Button_168
        Me.Button_168.Location = New System.Drawing.Point(693, 186)
        Me.Button_168.Name = "Button_168"
        Me.Button_168.Size = New System.Drawing.Size(35, 25)
        Me.Button_168.TabIndex = 143
        Me.Button_168.Text = "168"
        Me.Button_168.UseVisualStyleBackColor = True
        'Button_167
        Me.Button_167.Location = New System.Drawing.Point(655, 186)
        Me.Button_167.Name = "Button_167"
        Me.Button_167.Size = New System.Drawing.Size(35, 25)
        Me.Button_167.TabIndex = 142
        Me.Button_167.Text = "167"
        Me.Button_167.UseVisualStyleBackColor = True
        'Button_165
        Me.Button_165.Location = New System.Drawing.Point(579, 186)
        Me.Button_165.Name = "Button_165"
        Me.Button_165.Size = New System.Drawing.Size(35, 25)
        Me.Button_165.TabIndex = 141
        Me.Button_165.Text = "165"
        Me.Button_165.UseVisualStyleBackColor = True
        'Button_164
        Me.Button_164.Location = New System.Drawing.Point(541, 186)
        Me.Button_164.Name = "Button_164"
        Me.Button_164.Size = New System.Drawing.Size(35, 25)
        Me.Button_164.TabIndex = 140
        Me.Button_164.Text = "164"
        Me.Button_164.UseVisualStyleBackColor = True
        'Button_163
        Me.Button_163.Location = New System.Drawing.Point(503, 186)
        Me.Button_163.Name = "Button_163"
        Me.Button_163.Size = New System.Drawing.Size(35, 25)
        Me.Button_163.TabIndex = 139
        Me.Button_163.Text = "163"
        Me.Button_163.UseVisualStyleBackColor = True
        'Button_162
        Me.Button_162.Location = New System.Drawing.Point(465, 186)
        Me.Button_162.Name = "Button_162"
        Me.Button_162.Size = New System.Drawing.Size(35, 25)
        Me.Button_162.TabIndex = 138
        Me.Button_162.Text = "162"
        Me.Button_162.UseVisualStyleBackColor = True
        'Button_161
        Me.Button_161.Location = New System.Drawing.Point(427, 186)
        Me.Button_161.Name = "Button_161"
        Me.Button_161.Size = New System.Drawing.Size(35, 25)
        Me.Button_161.TabIndex = 137
        Me.Button_161.Text = "161"
        Me.Button_161.UseVisualStyleBackColor = True
        'Button_160
        Me.Button_160.Location = New System.Drawing.Point(389, 186)
        Me.Button_160.Name = "Button_160"
        Me.Button_160.Size = New System.Drawing.Size(35, 25)
        Me.Button_160.TabIndex = 136
        Me.Button_160.Text = "160"
        Me.Button_160.UseVisualStyleBackColor = True
        'Button_159
        Me.Button_159.Location = New System.Drawing.Point(351, 186)
        Me.Button_159.Name = "Button_159"
        Me.Button_159.Size = New System.Drawing.Size(35, 25)
        Me.Button_159.TabIndex = 135
        Me.Button_159.Text = "159"
        Me.Button_159.UseVisualStyleBackColor = True
        'Button_158
        Me.Button_158.Location = New System.Drawing.Point(313, 186)
        Me.Button_158.Name = "Button_158"
        Me.Button_158.Size = New System.Drawing.Size(35, 25)
        Me.Button_158.TabIndex = 134
        Me.Button_158.Text = "158"
        Me.Button_158.UseVisualStyleBackColor = True
        'Button_157
        Me.Button_157.Location = New System.Drawing.Point(275, 186)
        Me.Button_157.Name = "Button_157"
        Me.Button_157.Size = New System.Drawing.Size(35, 25)
        Me.Button_157.TabIndex = 133
        Me.Button_157.Text = "157"
        Me.Button_157.UseVisualStyleBackColor = True
        'Button_156
        Me.Button_156.Location = New System.Drawing.Point(237, 186)
        Me.Button_156.Name = "Button_156"
        Me.Button_156.Size = New System.Drawing.Size(35, 25)
        Me.Button_156.TabIndex = 132
        Me.Button_156.Text = "156"
        Me.Button_156.UseVisualStyleBackColor = True
        'Button_155
        Me.Button_155.Location = New System.Drawing.Point(199, 186)
        Me.Button_155.Name = "Button_155"
        Me.Button_155.Size = New System.Drawing.Size(35, 25)
        Me.Button_155.TabIndex = 131
        Me.Button_155.Text = "155"
        Me.Button_155.UseVisualStyleBackColor = True
        'Button_154
        Me.Button_154.Location = New System.Drawing.Point(161, 186)
        Me.Button_154.Name = "Button_154"
        Me.Button_154.Size = New System.Drawing.Size(35, 25)
        Me.Button_154.TabIndex = 130
        Me.Button_154.Text = "154"
        Me.Button_154.UseVisualStyleBackColor = True
        'Button_153
        Me.Button_153.Location = New System.Drawing.Point(123, 186)
        Me.Button_153.Name = "Button_153"
        Me.Button_153.Size = New System.Drawing.Size(35, 25)
        Me.Button_153.TabIndex = 129
        Me.Button_153.Text = "153"
        Me.Button_153.UseVisualStyleBackColor = True
        'Button_152
        Me.Button_152.Location = New System.Drawing.Point(85, 186)
        Me.Button_152.Name = "Button_152"
        Me.Button_152.Size = New System.Drawing.Size(35, 25)
        Me.Button_152.TabIndex = 128
        Me.Button_152.Text = "152"
        Me.Button_152.UseVisualStyleBackColor = True
        'Button_151
        Me.Button_151.Location = New System.Drawing.Point(47, 186)
        Me.Button_151.Name = "Button_151"
        Me.Button_151.Size = New System.Drawing.Size(35, 25)
        Me.Button_151.TabIndex = 127
        Me.Button_151.Text = "151"
        Me.Button_151.UseVisualStyleBackColor = True
        'Button_150
        Me.Button_150.Location = New System.Drawing.Point(9, 186)
        Me.Button_150.Name = "Button_150"
        Me.Button_150.Size = New System.Drawing.Size(35, 25)
        Me.Button_150.TabIndex = 126
        Me.Button_150.Text = "150"
        Me.Button_150.UseVisualStyleBackColor = True
        'Button_149
        Me.Button_149.Location = New System.Drawing.Point(731, 157)
        Me.Button_149.Name = "Button_149"
        Me.Button_149.Size = New System.Drawing.Size(35, 25)
        Me.Button_149.TabIndex = 125
        Me.Button_149.Text = "149"
        Me.Button_149.UseVisualStyleBackColor = True
        'Button_148
        Me.Button_148.Location = New System.Drawing.Point(693, 157)
        Me.Button_148.Name = "Button_148"
        Me.Button_148.Size = New System.Drawing.Size(35, 25)
        Me.Button_148.TabIndex = 124
        Me.Button_148.Text = "148"
        Me.Button_148.UseVisualStyleBackColor = True
        'Button_147
        Me.Button_147.Location = New System.Drawing.Point(655, 157)
        Me.Button_147.Name = "Button_147"
        Me.Button_147.Size = New System.Drawing.Size(35, 25)
        Me.Button_147.TabIndex = 123
        Me.Button_147.Text = "147"
        Me.Button_147.UseVisualStyleBackColor = True
        'Button_146
        Me.Button_146.Location = New System.Drawing.Point(617, 157)
        Me.Button_146.Name = "Button_146"
        Me.Button_146.Size = New System.Drawing.Size(35, 25)
        Me.Button_146.TabIndex = 122
        Me.Button_146.Text = "146"
        Me.Button_146.UseVisualStyleBackColor = True
        'Button_145
        Me.Button_145.Location = New System.Drawing.Point(579, 157)
        Me.Button_145.Name = "Button_145"
        Me.Button_145.Size = New System.Drawing.Size(35, 25)
        Me.Button_145.TabIndex = 121
        Me.Button_145.Text = "145"
        Me.Button_145.UseVisualStyleBackColor = True
        'Button_144
        Me.Button_144.Location = New System.Drawing.Point(541, 157)
        Me.Button_144.Name = "Button_144"
        Me.Button_144.Size = New System.Drawing.Size(35, 25)
        Me.Button_144.TabIndex = 120
        Me.Button_144.Text = "144"
        Me.Button_144.UseVisualStyleBackColor = True
        'Button_143
        Me.Button_143.Location = New System.Drawing.Point(503, 157)
        Me.Button_143.Name = "Button_143"
        Me.Button_143.Size = New System.Drawing.Size(35, 25)
        Me.Button_143.TabIndex = 119
        Me.Button_143.Text = "143"
        Me.Button_143.UseVisualStyleBackColor = True
        'Button_142
        Me.Button_142.Location = New System.Drawing.Point(465, 157)
        Me.Button_142.Name = "Button_142"
        Me.Button_142.Size = New System.Drawing.Size(35, 25)
        Me.Button_142.TabIndex = 118
        Me.Button_142.Text = "142"
        Me.Button_142.UseVisualStyleBackColor = True
        'Button_141
        Me.Button_141.Location = New System.Drawing.Point(427, 157)
        Me.Button_141.Name = "Button_141"
        Me.Button_141.Size = New System.Drawing.Size(35, 25)
        Me.Button_141.TabIndex = 117
        Me.Button_141.Text = "141"
        Me.Button_141.UseVisualStyleBackColor = True
        'Button_140
        Me.Button_140.Location = New System.Drawing.Point(389, 157)
        Me.Button_140.Name = "Button_140"
        Me.Button_140.Size = New System.Drawing.Size(35, 25)
        Me.Button_140.TabIndex = 116
        Me.Button_140.Text = "140"
        Me.Button_140.UseVisualStyleBackColor = True
        'ListBox_tempo
        Me.ListBox_tempo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_tempo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_tempo.FormattingEnabled = True
        Me.ListBox_tempo.Items.AddRange(New Object() {"40. Grave, larghissimo  (30 - 44)", "50. Largo (42 - 66)", "60. Larghetto (60 - 66)", "70. Adagio, lento (58 - 97)", "80. Andante, andantino (60 - 100)", "90. Moderato (66 - 126)", "100. Allegretto", "120. Allegro (84 - 144)", "140. Vivace (126 - 144)", "180. Presto (144 - 200)", "200. Prestissimo (200-240)"})
        Me.ListBox_tempo.Location = New System.Drawing.Point(10, 15)
        Me.ListBox_tempo.Name = "ListBox_tempo"
        Me.ListBox_tempo.Size = New System.Drawing.Size(165, 143)
        Me.ListBox_tempo.TabIndex = 189
        'ComboBox_mesure
        Me.ComboBox_mesure.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_mesure.FormattingEnabled = True
        Me.ComboBox_mesure.Items.AddRange(New Object() {"Aucune", "2", "3", "4", "5", "5 (3+2)", "5 (2+3)", "6", "7", "7 (4+3)", "7 (3+4)", "7 (2+2+3)", "7 (2+3+2)", "7 (3+2+2)", "8"})
        Me.ComboBox_mesure.Location = New System.Drawing.Point(5, 25)
        Me.ComboBox_mesure.Name = "ComboBox_mesure"
        Me.ComboBox_mesure.Size = New System.Drawing.Size(105, 21)
        Me.ComboBox_mesure.TabIndex = 190
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 191
        Me.Label1.Text = "Mesures"
        'ComboBox_son
        Me.ComboBox_son.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_son.FormattingEnabled = True
        Me.ComboBox_son.Items.AddRange(New Object() {"Classique", "Electronique", "Cymbale Ride", "Cymbales Hit-hat", "Caisse claire", "Rimshot", "Grosse caisse"})
        Me.ComboBox_son.Location = New System.Drawing.Point(5, 80)
        Me.ComboBox_son.Name = "ComboBox_son"
        Me.ComboBox_son.Size = New System.Drawing.Size(105, 21)
        Me.ComboBox_son.TabIndex = 192
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 13)
        Me.Label2.TabIndex = 193
        Me.Label2.Text = "Son"
        'PictureBox_metronimo_gauche
        Me.PictureBox_metronimo_gauche.Image = CType(resources.GetObject("PictureBox_metronimo_gauche.Image"), System.Drawing.Image)
        Me.PictureBox_metronimo_gauche.Location = New System.Drawing.Point(865, 430)
        Me.PictureBox_metronimo_gauche.Name = "PictureBox_metronimo_gauche"
        Me.PictureBox_metronimo_gauche.Size = New System.Drawing.Size(60, 90)
        Me.PictureBox_metronimo_gauche.TabIndex = 195
        Me.PictureBox_metronimo_gauche.TabStop = False
        'PictureBox_metronimo_droite
        Me.PictureBox_metronimo_droite.Image = CType(resources.GetObject("PictureBox_metronimo_droite.Image"), System.Drawing.Image)
        Me.PictureBox_metronimo_droite.Location = New System.Drawing.Point(930, 430)
        Me.PictureBox_metronimo_droite.Name = "PictureBox_metronimo_droite"
        Me.PictureBox_metronimo_droite.Size = New System.Drawing.Size(60, 90)
        Me.PictureBox_metronimo_droite.TabIndex = 196
        Me.PictureBox_metronimo_droite.TabStop = False
        'Panel_metronome
        Me.Panel_metronome.BackColor = System.Drawing.Color.White
        Me.Panel_metronome.Controls.Add(Me.GroupBox7)
        Me.Panel_metronome.Controls.Add(Me.GroupBox3)
        Me.Panel_metronome.Controls.Add(Me.GroupBox2)
        Me.Panel_metronome.Controls.Add(Me.GroupBox1)
        Me.Panel_metronome.Controls.Add(Me.PictureBox_metronimo)
        Me.Panel_metronome.Controls.Add(Me.Label_temps)
        Me.Panel_metronome.Location = New System.Drawing.Point(840, 50)
        Me.Panel_metronome.Name = "Panel_metronome"
        Me.Panel_metronome.Size = New System.Drawing.Size(315, 315)
        Me.Panel_metronome.TabIndex = 197
        'Label_temps
        Me.Label_temps.AutoSize = True
        Me.Label_temps.Location = New System.Drawing.Point(210, 230)
        Me.Label_temps.Name = "Label_temps"
        Me.Label_temps.Size = New System.Drawing.Size(67, 13)
        Me.Label_temps.TabIndex = 198
        Me.Label_temps.Text = "Label_temps"
        Me.Label_temps.Visible = False
        'MenuStrip1
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MétronomeToolStripMenuItem, Me.JeuToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1187, 24)
        Me.MenuStrip1.TabIndex = 201
        Me.MenuStrip1.Text = "MenuStrip1"
        'MétronomeToolStripMenuItem
        Me.MétronomeToolStripMenuItem.Name = "MétronomeToolStripMenuItem"
        Me.MétronomeToolStripMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.MétronomeToolStripMenuItem.Text = "Métronome"
        'JeuToolStripMenuItem
        Me.JeuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Niveau1ToolStripMenuItem, Me.Niveau2ToolStripMenuItem, Me.Niveau3ToolStripMenuItem, Me.Niveau4ToolStripMenuItem, Me.Niveau5ToolStripMenuItem})
        Me.JeuToolStripMenuItem.Name = "JeuToolStripMenuItem"
        Me.JeuToolStripMenuItem.Size = New System.Drawing.Size(36, 20)
        Me.JeuToolStripMenuItem.Text = "Jeu"
        'Niveau1ToolStripMenuItem
        Me.Niveau1ToolStripMenuItem.Name = "Niveau1ToolStripMenuItem"
        Me.Niveau1ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Niveau1ToolStripMenuItem.Text = "Niveau 1"
        'Niveau2ToolStripMenuItem
        Me.Niveau2ToolStripMenuItem.Name = "Niveau2ToolStripMenuItem"
        Me.Niveau2ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Niveau2ToolStripMenuItem.Text = "Niveau 2"
        'Niveau3ToolStripMenuItem
        Me.Niveau3ToolStripMenuItem.Name = "Niveau3ToolStripMenuItem"
        Me.Niveau3ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Niveau3ToolStripMenuItem.Text = "Niveau 3"
        'Niveau4ToolStripMenuItem
        Me.Niveau4ToolStripMenuItem.Name = "Niveau4ToolStripMenuItem"
        Me.Niveau4ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Niveau4ToolStripMenuItem.Text = "Niveau 4"
        'Niveau5ToolStripMenuItem
        Me.Niveau5ToolStripMenuItem.Name = "Niveau5ToolStripMenuItem"
        Me.Niveau5ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Niveau5ToolStripMenuItem.Text = "Niveau 5"
        'OptionsToolStripMenuItem
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ControleurDeVolumeToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        'ControleurDeVolumeToolStripMenuItem
        Me.ControleurDeVolumeToolStripMenuItem.Image = CType(resources.GetObject("ControleurDeVolumeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ControleurDeVolumeToolStripMenuItem.Name = "ControleurDeVolumeToolStripMenuItem"
        Me.ControleurDeVolumeToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.ControleurDeVolumeToolStripMenuItem.Text = "Volume"
        'ToolStripMenuItem1
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SiteWebDeQuabeniaToolStripMenuItem, Me.TéléchargerDautresProgrammesQuabeniaToolStripMenuItem, Me.ToolStripMenuItem3, Me.AProposToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "&?"
        'SiteWebDeQuabeniaToolStripMenuItem
        Me.SiteWebDeQuabeniaToolStripMenuItem.Image = CType(resources.GetObject("SiteWebDeQuabeniaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SiteWebDeQuabeniaToolStripMenuItem.Name = "SiteWebDeQuabeniaToolStripMenuItem"
        Me.SiteWebDeQuabeniaToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.SiteWebDeQuabeniaToolStripMenuItem.Text = "Site web de Quabenia"
        'TéléchargerDautresProgrammesQuabeniaToolStripMenuItem
        Me.TéléchargerDautresProgrammesQuabeniaToolStripMenuItem.Image = CType(resources.GetObject("TéléchargerDautresProgrammesQuabeniaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TéléchargerDautresProgrammesQuabeniaToolStripMenuItem.Name = "TéléchargerDautresProgrammesQuabeniaToolStripMenuItem"
        Me.TéléchargerDautresProgrammesQuabeniaToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.TéléchargerDautresProgrammesQuabeniaToolStripMenuItem.Text = "Télécharger d'autres programmes Quabenia"
        'ToolStripMenuItem3
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(296, 6)
        'AProposToolStripMenuItem
        Me.AProposToolStripMenuItem.Image = CType(resources.GetObject("AProposToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AProposToolStripMenuItem.Name = "AProposToolStripMenuItem"
        Me.AProposToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.AProposToolStripMenuItem.Text = "À propos"
        'Button_66
        Me.Button_66.Location = New System.Drawing.Point(617, 41)
        Me.Button_66.Name = "Button_66"
        Me.Button_66.Size = New System.Drawing.Size(35, 25)
        Me.Button_66.TabIndex = 202
        Me.Button_66.Text = "66"
        Me.Button_66.UseVisualStyleBackColor = True
        'Button_166
        Me.Button_166.Location = New System.Drawing.Point(617, 186)
        Me.Button_166.Name = "Button_166"
        Me.Button_166.Size = New System.Drawing.Size(35, 25)
        Me.Button_166.TabIndex = 203
        Me.Button_166.Text = "166"
        Me.Button_166.UseVisualStyleBackColor = True
        'Button_36
        Me.Button_36.Location = New System.Drawing.Point(237, 12)
        Me.Button_36.Name = "Button_36"
        Me.Button_36.Size = New System.Drawing.Size(35, 25)
        Me.Button_36.TabIndex = 210
        Me.Button_36.Text = "36"
        Me.Button_36.UseVisualStyleBackColor = True
        'Button_35
        Me.Button_35.Location = New System.Drawing.Point(199, 12)
        Me.Button_35.Name = "Button_35"
        Me.Button_35.Size = New System.Drawing.Size(35, 25)
        Me.Button_35.TabIndex = 209
        Me.Button_35.Text = "35"
        Me.Button_35.UseVisualStyleBackColor = True
        'Button_34
        Me.Button_34.Location = New System.Drawing.Point(161, 12)
        Me.Button_34.Name = "Button_34"
        Me.Button_34.Size = New System.Drawing.Size(35, 25)
        Me.Button_34.TabIndex = 208
        Me.Button_34.Text = "34"
        Me.Button_34.UseVisualStyleBackColor = True
        'Button_33
        Me.Button_33.Location = New System.Drawing.Point(123, 12)
        Me.Button_33.Name = "Button_33"
        Me.Button_33.Size = New System.Drawing.Size(35, 25)
        Me.Button_33.TabIndex = 207
        Me.Button_33.Text = "33"
        Me.Button_33.UseVisualStyleBackColor = True
        'Button_32
        Me.Button_32.Location = New System.Drawing.Point(85, 12)
        Me.Button_32.Name = "Button_32"
        Me.Button_32.Size = New System.Drawing.Size(35, 25)
        Me.Button_32.TabIndex = 206
        Me.Button_32.Text = "32"
        Me.Button_32.UseVisualStyleBackColor = True
        'Button_31
        Me.Button_31.Location = New System.Drawing.Point(47, 12)
        Me.Button_31.Name = "Button_31"
        Me.Button_31.Size = New System.Drawing.Size(35, 25)
        Me.Button_31.TabIndex = 205
        Me.Button_31.Text = "31"
        Me.Button_31.UseVisualStyleBackColor = True
        'Button_30
        Me.Button_30.Location = New System.Drawing.Point(9, 12)
        Me.Button_30.Name = "Button_30"
        Me.Button_30.Size = New System.Drawing.Size(35, 25)
        Me.Button_30.TabIndex = 204
        Me.Button_30.Text = "30"
        Me.Button_30.UseVisualStyleBackColor = True
        'Button_39
        Me.Button_39.Location = New System.Drawing.Point(351, 12)
        Me.Button_39.Name = "Button_39"
        Me.Button_39.Size = New System.Drawing.Size(35, 25)
        Me.Button_39.TabIndex = 213
        Me.Button_39.Text = "39"
        Me.Button_39.UseVisualStyleBackColor = True
        'Button_38
        Me.Button_38.Location = New System.Drawing.Point(313, 12)
        Me.Button_38.Name = "Button_38"
        Me.Button_38.Size = New System.Drawing.Size(35, 25)
        Me.Button_38.TabIndex = 212
        Me.Button_38.Text = "38"
        Me.Button_38.UseVisualStyleBackColor = True
        'Button_37
        Me.Button_37.Location = New System.Drawing.Point(275, 12)
        Me.Button_37.Name = "Button_37"
        Me.Button_37.Size = New System.Drawing.Size(35, 25)
        Me.Button_37.TabIndex = 211
        Me.Button_37.Text = "37"
        Me.Button_37.UseVisualStyleBackColor = True
        'Button_222
        Me.Button_222.Location = New System.Drawing.Point(464, 273)
        Me.Button_222.Name = "Button_222"
        Me.Button_222.Size = New System.Drawing.Size(35, 25)
        Me.Button_222.TabIndex = 223
        Me.Button_222.Text = "222"
        Me.Button_222.UseVisualStyleBackColor = True
        'Button_221
        Me.Button_221.Location = New System.Drawing.Point(426, 273)
        Me.Button_221.Name = "Button_221"
        Me.Button_221.Size = New System.Drawing.Size(35, 25)
        Me.Button_221.TabIndex = 222
        Me.Button_221.Text = "221"
        Me.Button_221.UseVisualStyleBackColor = True
        'Button_220
        Me.Button_220.Location = New System.Drawing.Point(388, 273)
        Me.Button_220.Name = "Button_220"
        Me.Button_220.Size = New System.Drawing.Size(35, 25)
        Me.Button_220.TabIndex = 221
        Me.Button_220.Text = "220"
        Me.Button_220.UseVisualStyleBackColor = True
        'Button_219
        Me.Button_219.Location = New System.Drawing.Point(350, 273)
        Me.Button_219.Name = "Button_219"
        Me.Button_219.Size = New System.Drawing.Size(35, 25)
        Me.Button_219.TabIndex = 220
        Me.Button_219.Text = "219"
        Me.Button_219.UseVisualStyleBackColor = True
        'Button_218
        Me.Button_218.Location = New System.Drawing.Point(312, 273)
        Me.Button_218.Name = "Button_218"
        Me.Button_218.Size = New System.Drawing.Size(35, 25)
        Me.Button_218.TabIndex = 219
        Me.Button_218.Text = "218"
        Me.Button_218.UseVisualStyleBackColor = True
        'Button_217
        Me.Button_217.Location = New System.Drawing.Point(274, 273)
        Me.Button_217.Name = "Button_217"
        Me.Button_217.Size = New System.Drawing.Size(35, 25)
        Me.Button_217.TabIndex = 218
        Me.Button_217.Text = "217"
        Me.Button_217.UseVisualStyleBackColor = True
        'Button_216
        Me.Button_216.Location = New System.Drawing.Point(236, 273)
        Me.Button_216.Name = "Button_216"
        Me.Button_216.Size = New System.Drawing.Size(35, 25)
        Me.Button_216.TabIndex = 217
        Me.Button_216.Text = "216"
        Me.Button_216.UseVisualStyleBackColor = True
        'Button_215
        Me.Button_215.Location = New System.Drawing.Point(198, 273)
        Me.Button_215.Name = "Button_215"
        Me.Button_215.Size = New System.Drawing.Size(35, 25)
        Me.Button_215.TabIndex = 216
        Me.Button_215.Text = "215"
        Me.Button_215.UseVisualStyleBackColor = True
        'Button_214
        Me.Button_214.Location = New System.Drawing.Point(160, 273)
        Me.Button_214.Name = "Button_214"
        Me.Button_214.Size = New System.Drawing.Size(35, 25)
        Me.Button_214.TabIndex = 215
        Me.Button_214.Text = "214"
        Me.Button_214.UseVisualStyleBackColor = True
        'Button_213
        Me.Button_213.Location = New System.Drawing.Point(122, 273)
        Me.Button_213.Name = "Button_213"
        Me.Button_213.Size = New System.Drawing.Size(35, 25)
        Me.Button_213.TabIndex = 214
        Me.Button_213.Text = "213"
        Me.Button_213.UseVisualStyleBackColor = True
        'Button_229
        Me.Button_229.Location = New System.Drawing.Point(730, 273)
        Me.Button_229.Name = "Button_229"
        Me.Button_229.Size = New System.Drawing.Size(35, 25)
        Me.Button_229.TabIndex = 230
        Me.Button_229.Text = "229"
        Me.Button_229.UseVisualStyleBackColor = True
        'Button_228
        Me.Button_228.Location = New System.Drawing.Point(692, 273)
        Me.Button_228.Name = "Button_228"
        Me.Button_228.Size = New System.Drawing.Size(35, 25)
        Me.Button_228.TabIndex = 229
        Me.Button_228.Text = "228"
        Me.Button_228.UseVisualStyleBackColor = True
        'Button_227
        Me.Button_227.Location = New System.Drawing.Point(654, 273)
        Me.Button_227.Name = "Button_227"
        Me.Button_227.Size = New System.Drawing.Size(35, 25)
        Me.Button_227.TabIndex = 228
        Me.Button_227.Text = "227"
        Me.Button_227.UseVisualStyleBackColor = True
        'Button_226
        Me.Button_226.Location = New System.Drawing.Point(616, 273)
        Me.Button_226.Name = "Button_226"
        Me.Button_226.Size = New System.Drawing.Size(35, 25)
        Me.Button_226.TabIndex = 227
        Me.Button_226.Text = "226"
        Me.Button_226.UseVisualStyleBackColor = True
        'Button_225
        Me.Button_225.Location = New System.Drawing.Point(578, 273)
        Me.Button_225.Name = "Button_225"
        Me.Button_225.Size = New System.Drawing.Size(35, 25)
        Me.Button_225.TabIndex = 226
        Me.Button_225.Text = "225"
        Me.Button_225.UseVisualStyleBackColor = True
        'Button_224
        Me.Button_224.Location = New System.Drawing.Point(540, 273)
        Me.Button_224.Name = "Button_224"
        Me.Button_224.Size = New System.Drawing.Size(35, 25)
        Me.Button_224.TabIndex = 225
        Me.Button_224.Text = "224"
        Me.Button_224.UseVisualStyleBackColor = True
        'Button_223
        Me.Button_223.Location = New System.Drawing.Point(502, 273)
        Me.Button_223.Name = "Button_223"
        Me.Button_223.Size = New System.Drawing.Size(35, 25)
        Me.Button_223.TabIndex = 224
        Me.Button_223.Text = "223"
        Me.Button_223.UseVisualStyleBackColor = True
        'Button_jouer
        Me.Button_jouer.Image = CType(resources.GetObject("Button_jouer.Image"), System.Drawing.Image)
        Me.Button_jouer.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_jouer.Location = New System.Drawing.Point(385, 13)
        Me.Button_jouer.Name = "Button_jouer"
        Me.Button_jouer.Size = New System.Drawing.Size(120, 56)
        Me.Button_jouer.TabIndex = 231
        Me.Button_jouer.Text = "Jouer"
        Me.Button_jouer.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_jouer.UseVisualStyleBackColor = True
        'Label_bouton
        Me.Label_bouton.AutoSize = True
        Me.Label_bouton.Location = New System.Drawing.Point(645, 675)
        Me.Label_bouton.Name = "Label_bouton"
        Me.Label_bouton.Size = New System.Drawing.Size(39, 13)
        Me.Label_bouton.TabIndex = 233
        Me.Label_bouton.Text = "Label3"
        'Label_message
        Me.Label_message.BackColor = System.Drawing.Color.White
        Me.Label_message.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_message.Location = New System.Drawing.Point(7, 10)
        Me.Label_message.Name = "Label_message"
        Me.Label_message.Size = New System.Drawing.Size(450, 50)
        Me.Label_message.TabIndex = 234
        Me.Label_message.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'PictureBox_metronimo2
        Me.PictureBox_metronimo2.Image = CType(resources.GetObject("PictureBox_metronimo2.Image"), System.Drawing.Image)
        Me.PictureBox_metronimo2.Location = New System.Drawing.Point(730, 375)
        Me.PictureBox_metronimo2.Name = "PictureBox_metronimo2"
        Me.PictureBox_metronimo2.Size = New System.Drawing.Size(60, 90)
        Me.PictureBox_metronimo2.TabIndex = 235
        Me.PictureBox_metronimo2.TabStop = False
        'Button_stop_jeu
        Me.Button_stop_jeu.Image = CType(resources.GetObject("Button_stop_jeu.Image"), System.Drawing.Image)
        Me.Button_stop_jeu.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_stop_jeu.Location = New System.Drawing.Point(260, 13)
        Me.Button_stop_jeu.Name = "Button_stop_jeu"
        Me.Button_stop_jeu.Size = New System.Drawing.Size(120, 56)
        Me.Button_stop_jeu.TabIndex = 236
        Me.Button_stop_jeu.Text = "Arrêt"
        Me.Button_stop_jeu.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_stop_jeu.UseVisualStyleBackColor = True
        'Panel_jeu
        Me.Panel_jeu.BackColor = System.Drawing.Color.White
        Me.Panel_jeu.Controls.Add(Me.GroupBox9)
        Me.Panel_jeu.Controls.Add(Me.GroupBox8)
        Me.Panel_jeu.Controls.Add(Me.GroupBox6)
        Me.Panel_jeu.Controls.Add(Me.GroupBox5)
        Me.Panel_jeu.Controls.Add(Me.GroupBox4)
        Me.Panel_jeu.Controls.Add(Me.PictureBox_metronimo2)
        Me.Panel_jeu.Location = New System.Drawing.Point(0, 24)
        Me.Panel_jeu.Name = "Panel_jeu"
        Me.Panel_jeu.Size = New System.Drawing.Size(795, 466)
        Me.Panel_jeu.TabIndex = 237
        'Button_suivant
        Me.Button_suivant.Image = CType(resources.GetObject("Button_suivant.Image"), System.Drawing.Image)
        Me.Button_suivant.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_suivant.Location = New System.Drawing.Point(510, 13)
        Me.Button_suivant.Name = "Button_suivant"
        Me.Button_suivant.Size = New System.Drawing.Size(120, 56)
        Me.Button_suivant.TabIndex = 241
        Me.Button_suivant.Text = "Niveau suivant"
        Me.Button_suivant.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_suivant.UseVisualStyleBackColor = True
        'Button_precedent
        Me.Button_precedent.Image = CType(resources.GetObject("Button_precedent.Image"), System.Drawing.Image)
        Me.Button_precedent.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_precedent.Location = New System.Drawing.Point(10, 13)
        Me.Button_precedent.Name = "Button_precedent"
        Me.Button_precedent.Size = New System.Drawing.Size(120, 56)
        Me.Button_precedent.TabIndex = 240
        Me.Button_precedent.Text = "Niveau précédent"
        Me.Button_precedent.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_precedent.UseVisualStyleBackColor = True
        'Label_temps_jeu
        Me.Label_temps_jeu.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_temps_jeu.ForeColor = System.Drawing.Color.Red
        Me.Label_temps_jeu.Location = New System.Drawing.Point(8, 10)
        Me.Label_temps_jeu.Name = "Label_temps_jeu"
        Me.Label_temps_jeu.Size = New System.Drawing.Size(135, 50)
        Me.Label_temps_jeu.TabIndex = 239
        Me.Label_temps_jeu.Text = "30"
        Me.Label_temps_jeu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Button_aide_jeu
        Me.Button_aide_jeu.Image = CType(resources.GetObject("Button_aide_jeu.Image"), System.Drawing.Image)
        Me.Button_aide_jeu.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_aide_jeu.Location = New System.Drawing.Point(135, 13)
        Me.Button_aide_jeu.Name = "Button_aide_jeu"
        Me.Button_aide_jeu.Size = New System.Drawing.Size(120, 56)
        Me.Button_aide_jeu.TabIndex = 238
        Me.Button_aide_jeu.Text = "Aide"
        Me.Button_aide_jeu.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_aide_jeu.UseVisualStyleBackColor = True
        'Label_niveau
        Me.Label_niveau.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_niveau.ForeColor = System.Drawing.Color.Blue
        Me.Label_niveau.Location = New System.Drawing.Point(5, 10)
        Me.Label_niveau.Name = "Label_niveau"
        Me.Label_niveau.Size = New System.Drawing.Size(140, 50)
        Me.Label_niveau.TabIndex = 237
        Me.Label_niveau.Text = "NIVEAU 1"
        Me.Label_niveau.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Timer_jeu
        Me.Timer_jeu.Interval = 1000
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.ListBox_tempo)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 75)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(185, 170)
        Me.GroupBox1.TabIndex = 238
        Me.GroupBox1.TabStop = False
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.Label_tempo)
        Me.GroupBox2.Location = New System.Drawing.Point(5, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(185, 75)
        Me.GroupBox2.TabIndex = 240
        Me.GroupBox2.TabStop = False
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.ComboBox_mesure)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.ComboBox_son)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(195, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(115, 110)
        Me.GroupBox3.TabIndex = 241
        Me.GroupBox3.TabStop = False
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.Label_niveau)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 5)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(150, 65)
        Me.GroupBox4.TabIndex = 238
        Me.GroupBox4.TabStop = False
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.Label_message)
        Me.GroupBox5.Location = New System.Drawing.Point(165, 5)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(465, 65)
        Me.GroupBox5.TabIndex = 238
        Me.GroupBox5.TabStop = False
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.Label_temps_jeu)
        Me.GroupBox6.Location = New System.Drawing.Point(635, 5)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(150, 65)
        Me.GroupBox6.TabIndex = 238
        Me.GroupBox6.TabStop = False
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.Button_moins)
        Me.GroupBox7.Controls.Add(Me.Button_plus)
        Me.GroupBox7.Controls.Add(Me.Button_stop)
        Me.GroupBox7.Controls.Add(Me.Button_play)
        Me.GroupBox7.Location = New System.Drawing.Point(5, 245)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(305, 65)
        Me.GroupBox7.TabIndex = 238
        Me.GroupBox7.TabStop = False
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.Button_suivant)
        Me.GroupBox8.Controls.Add(Me.Button_precedent)
        Me.GroupBox8.Controls.Add(Me.Button_aide_jeu)
        Me.GroupBox8.Controls.Add(Me.Button_stop_jeu)
        Me.GroupBox8.Controls.Add(Me.Button_jouer)
        Me.GroupBox8.Location = New System.Drawing.Point(80, 380)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(640, 75)
        Me.GroupBox8.TabIndex = 242
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = " "
        'GroupBox9
        Me.GroupBox9.Controls.Add(Me.Button_30)
        Me.GroupBox9.Controls.Add(Me.Button_40)
        Me.GroupBox9.Controls.Add(Me.Button_41)
        Me.GroupBox9.Controls.Add(Me.Button_42)
        Me.GroupBox9.Controls.Add(Me.Button_43)
        Me.GroupBox9.Controls.Add(Me.Button_44)
        Me.GroupBox9.Controls.Add(Me.Button_229)
        Me.GroupBox9.Controls.Add(Me.Button_45)
        Me.GroupBox9.Controls.Add(Me.Button_228)
        Me.GroupBox9.Controls.Add(Me.Button_46)
        Me.GroupBox9.Controls.Add(Me.Button_227)
        Me.GroupBox9.Controls.Add(Me.Button_47)
        Me.GroupBox9.Controls.Add(Me.Button_226)
        Me.GroupBox9.Controls.Add(Me.Button_48)
        Me.GroupBox9.Controls.Add(Me.Button_225)
        Me.GroupBox9.Controls.Add(Me.Button_49)
        Me.GroupBox9.Controls.Add(Me.Button_224)
        Me.GroupBox9.Controls.Add(Me.Button_50)
        Me.GroupBox9.Controls.Add(Me.Button_223)
        Me.GroupBox9.Controls.Add(Me.Button_51)
        Me.GroupBox9.Controls.Add(Me.Button_222)
        Me.GroupBox9.Controls.Add(Me.Button_52)
        Me.GroupBox9.Controls.Add(Me.Button_221)
        Me.GroupBox9.Controls.Add(Me.Button_53)
        Me.GroupBox9.Controls.Add(Me.Button_220)
        Me.GroupBox9.Controls.Add(Me.Button_54)
        Me.GroupBox9.Controls.Add(Me.Button_219)
        Me.GroupBox9.Controls.Add(Me.Button_55)
        Me.GroupBox9.Controls.Add(Me.Button_218)
        Me.GroupBox9.Controls.Add(Me.Button_56)
        Me.GroupBox9.Controls.Add(Me.Button_217)
        Me.GroupBox9.Controls.Add(Me.Button_57)
        Me.GroupBox9.Controls.Add(Me.Button_216)
        Me.GroupBox9.Controls.Add(Me.Button_58)
        Me.GroupBox9.Controls.Add(Me.Button_215)
        Me.GroupBox9.Controls.Add(Me.Button_59)
        Me.GroupBox9.Controls.Add(Me.Button_214)
        Me.GroupBox9.Controls.Add(Me.Button_60)
        Me.GroupBox9.Controls.Add(Me.Button_213)
        Me.GroupBox9.Controls.Add(Me.Button_61)
        Me.GroupBox9.Controls.Add(Me.Button_212)
        Me.GroupBox9.Controls.Add(Me.Button_69)
        Me.GroupBox9.Controls.Add(Me.Button_211)
        Me.GroupBox9.Controls.Add(Me.Button_39)
        Me.GroupBox9.Controls.Add(Me.Button_210)
        Me.GroupBox9.Controls.Add(Me.Button_62)
        Me.GroupBox9.Controls.Add(Me.Button_38)
        Me.GroupBox9.Controls.Add(Me.Button_63)
        Me.GroupBox9.Controls.Add(Me.Button_209)
        Me.GroupBox9.Controls.Add(Me.Button_37)
        Me.GroupBox9.Controls.Add(Me.Button_89)
        Me.GroupBox9.Controls.Add(Me.Button_64)
        Me.GroupBox9.Controls.Add(Me.Button_189)
        Me.GroupBox9.Controls.Add(Me.Button_36)
        Me.GroupBox9.Controls.Add(Me.Button_109)
        Me.GroupBox9.Controls.Add(Me.Button_65)
        Me.GroupBox9.Controls.Add(Me.Button_169)
        Me.GroupBox9.Controls.Add(Me.Button_35)
        Me.GroupBox9.Controls.Add(Me.Button_129)
        Me.GroupBox9.Controls.Add(Me.Button_67)
        Me.GroupBox9.Controls.Add(Me.Button_149)
        Me.GroupBox9.Controls.Add(Me.Button_34)
        Me.GroupBox9.Controls.Add(Me.Button_68)
        Me.GroupBox9.Controls.Add(Me.Button_33)
        Me.GroupBox9.Controls.Add(Me.Button_32)
        Me.GroupBox9.Controls.Add(Me.Button_70)
        Me.GroupBox9.Controls.Add(Me.Button_31)
        Me.GroupBox9.Controls.Add(Me.Button_71)
        Me.GroupBox9.Controls.Add(Me.Button_72)
        Me.GroupBox9.Controls.Add(Me.Button_166)
        Me.GroupBox9.Controls.Add(Me.Button_73)
        Me.GroupBox9.Controls.Add(Me.Button_66)
        Me.GroupBox9.Controls.Add(Me.Button_74)
        Me.GroupBox9.Controls.Add(Me.Button_75)
        Me.GroupBox9.Controls.Add(Me.Button_76)
        Me.GroupBox9.Controls.Add(Me.Button_77)
        Me.GroupBox9.Controls.Add(Me.Button_78)
        Me.GroupBox9.Controls.Add(Me.Button_79)
        Me.GroupBox9.Controls.Add(Me.Button_80)
        Me.GroupBox9.Controls.Add(Me.Button_81)
        Me.GroupBox9.Controls.Add(Me.Button_208)
        Me.GroupBox9.Controls.Add(Me.Button_82)
        Me.GroupBox9.Controls.Add(Me.Button_207)
        Me.GroupBox9.Controls.Add(Me.Button_83)
        Me.GroupBox9.Controls.Add(Me.Button_206)
        Me.GroupBox9.Controls.Add(Me.Button_84)
        Me.GroupBox9.Controls.Add(Me.Button_205)
        Me.GroupBox9.Controls.Add(Me.Button_85)
        Me.GroupBox9.Controls.Add(Me.Button_204)
        Me.GroupBox9.Controls.Add(Me.Button_86)
        Me.GroupBox9.Controls.Add(Me.Button_203)
        Me.GroupBox9.Controls.Add(Me.Button_87)
        Me.GroupBox9.Controls.Add(Me.Button_202)
        Me.GroupBox9.Controls.Add(Me.Button_88)
        Me.GroupBox9.Controls.Add(Me.Button_201)
        Me.GroupBox9.Controls.Add(Me.Button_200)
        Me.GroupBox9.Controls.Add(Me.Button_90)
        Me.GroupBox9.Controls.Add(Me.Button_199)
        Me.GroupBox9.Controls.Add(Me.Button_91)
        Me.GroupBox9.Controls.Add(Me.Button_198)
        Me.GroupBox9.Controls.Add(Me.Button_92)
        Me.GroupBox9.Controls.Add(Me.Button_197)
        Me.GroupBox9.Controls.Add(Me.Button_93)
        Me.GroupBox9.Controls.Add(Me.Button_196)
        Me.GroupBox9.Controls.Add(Me.Button_94)
        Me.GroupBox9.Controls.Add(Me.Button_195)
        Me.GroupBox9.Controls.Add(Me.Button_95)
        Me.GroupBox9.Controls.Add(Me.Button_194)
        Me.GroupBox9.Controls.Add(Me.Button_96)
        Me.GroupBox9.Controls.Add(Me.Button_193)
        Me.GroupBox9.Controls.Add(Me.Button_97)
        Me.GroupBox9.Controls.Add(Me.Button_192)
        Me.GroupBox9.Controls.Add(Me.Button_98)
        Me.GroupBox9.Controls.Add(Me.Button_191)
        Me.GroupBox9.Controls.Add(Me.Button_99)
        Me.GroupBox9.Controls.Add(Me.Button_190)
        Me.GroupBox9.Controls.Add(Me.Button_100)
        Me.GroupBox9.Controls.Add(Me.Button_101)
        Me.GroupBox9.Controls.Add(Me.Button_188)
        Me.GroupBox9.Controls.Add(Me.Button_102)
        Me.GroupBox9.Controls.Add(Me.Button_187)
        Me.GroupBox9.Controls.Add(Me.Button_103)
        Me.GroupBox9.Controls.Add(Me.Button_186)
        Me.GroupBox9.Controls.Add(Me.Button_104)
        Me.GroupBox9.Controls.Add(Me.Button_185)
        Me.GroupBox9.Controls.Add(Me.Button_105)
        Me.GroupBox9.Controls.Add(Me.Button_184)
        Me.GroupBox9.Controls.Add(Me.Button_106)
        Me.GroupBox9.Controls.Add(Me.Button_183)
        Me.GroupBox9.Controls.Add(Me.Button_107)
        Me.GroupBox9.Controls.Add(Me.Button_182)
        Me.GroupBox9.Controls.Add(Me.Button_108)
        Me.GroupBox9.Controls.Add(Me.Button_181)
        Me.GroupBox9.Controls.Add(Me.Button_180)
        Me.GroupBox9.Controls.Add(Me.Button_110)
        Me.GroupBox9.Controls.Add(Me.Button_179)
        Me.GroupBox9.Controls.Add(Me.Button_111)
        Me.GroupBox9.Controls.Add(Me.Button_178)
        Me.GroupBox9.Controls.Add(Me.Button_112)
        Me.GroupBox9.Controls.Add(Me.Button_177)
        Me.GroupBox9.Controls.Add(Me.Button_113)
        Me.GroupBox9.Controls.Add(Me.Button_176)
        Me.GroupBox9.Controls.Add(Me.Button_114)
        Me.GroupBox9.Controls.Add(Me.Button_175)
        Me.GroupBox9.Controls.Add(Me.Button_115)
        Me.GroupBox9.Controls.Add(Me.Button_174)
        Me.GroupBox9.Controls.Add(Me.Button_116)
        Me.GroupBox9.Controls.Add(Me.Button_173)
        Me.GroupBox9.Controls.Add(Me.Button_117)
        Me.GroupBox9.Controls.Add(Me.Button_172)
        Me.GroupBox9.Controls.Add(Me.Button_118)
        Me.GroupBox9.Controls.Add(Me.Button_171)
        Me.GroupBox9.Controls.Add(Me.Button_119)
        Me.GroupBox9.Controls.Add(Me.Button_170)
        Me.GroupBox9.Controls.Add(Me.Button_120)
        Me.GroupBox9.Controls.Add(Me.Button_121)
        Me.GroupBox9.Controls.Add(Me.Button_168)
        Me.GroupBox9.Controls.Add(Me.Button_122)
        Me.GroupBox9.Controls.Add(Me.Button_167)
        Me.GroupBox9.Controls.Add(Me.Button_123)
        Me.GroupBox9.Controls.Add(Me.Button_165)
        Me.GroupBox9.Controls.Add(Me.Button_124)
        Me.GroupBox9.Controls.Add(Me.Button_164)
        Me.GroupBox9.Controls.Add(Me.Button_125)
        Me.GroupBox9.Controls.Add(Me.Button_163)
        Me.GroupBox9.Controls.Add(Me.Button_126)
        Me.GroupBox9.Controls.Add(Me.Button_162)
        Me.GroupBox9.Controls.Add(Me.Button_127)
        Me.GroupBox9.Controls.Add(Me.Button_161)
        Me.GroupBox9.Controls.Add(Me.Button_128)
        Me.GroupBox9.Controls.Add(Me.Button_160)
        Me.GroupBox9.Controls.Add(Me.Button_159)
        Me.GroupBox9.Controls.Add(Me.Button_130)
        Me.GroupBox9.Controls.Add(Me.Button_158)
        Me.GroupBox9.Controls.Add(Me.Button_131)
        Me.GroupBox9.Controls.Add(Me.Button_157)
        Me.GroupBox9.Controls.Add(Me.Button_132)
        Me.GroupBox9.Controls.Add(Me.Button_156)
        Me.GroupBox9.Controls.Add(Me.Button_133)
        Me.GroupBox9.Controls.Add(Me.Button_155)
        Me.GroupBox9.Controls.Add(Me.Button_134)
        Me.GroupBox9.Controls.Add(Me.Button_154)
        Me.GroupBox9.Controls.Add(Me.Button_135)
        Me.GroupBox9.Controls.Add(Me.Button_153)
        Me.GroupBox9.Controls.Add(Me.Button_136)
        Me.GroupBox9.Controls.Add(Me.Button_152)
        Me.GroupBox9.Controls.Add(Me.Button_137)
        Me.GroupBox9.Controls.Add(Me.Button_151)
        Me.GroupBox9.Controls.Add(Me.Button_138)
        Me.GroupBox9.Controls.Add(Me.Button_150)
        Me.GroupBox9.Controls.Add(Me.Button_139)
        Me.GroupBox9.Controls.Add(Me.Button_140)
        Me.GroupBox9.Controls.Add(Me.Button_148)
        Me.GroupBox9.Controls.Add(Me.Button_141)
        Me.GroupBox9.Controls.Add(Me.Button_147)
        Me.GroupBox9.Controls.Add(Me.Button_142)
        Me.GroupBox9.Controls.Add(Me.Button_146)
        Me.GroupBox9.Controls.Add(Me.Button_143)
        Me.GroupBox9.Controls.Add(Me.Button_145)
        Me.GroupBox9.Controls.Add(Me.Button_144)
        Me.GroupBox9.Location = New System.Drawing.Point(10, 73)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(775, 305)
        Me.GroupBox9.TabIndex = 243
        Me.GroupBox9.TabStop = False
        'Form1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1187, 758)
        Me.Controls.Add(Me.Panel_metronome)
        Me.Controls.Add(Me.Panel_jeu)
        Me.Controls.Add(Me.Label_bouton)
        Me.Controls.Add(Me.PictureBox_metronimo_droite)
        Me.Controls.Add(Me.PictureBox_metronimo_gauche)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Quabenia"
        CType(Me.PictureBox_metronimo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_metronimo_gauche, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_metronimo_droite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_metronome.ResumeLayout(False)
        Me.Panel_metronome.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox_metronimo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_jeu.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout

    End Sub
End Class
