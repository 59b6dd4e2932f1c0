' Declares the designer half of a Windows Forms form: a component container, a long set of Button
' fields declared WithEvents, sound-flag constants and native entry points into the Windows
' multimedia library winmm. The Button fields carry no behaviour themselves. Because they are
' WithEvents, any method in this partial class that names one of them in a Handles clause is
' hooked to that button's events when the field is assigned. The constants match the uFlags
' argument of sndPlaySound, which plays a sound file or named system sound through winmm.
' waveOutSetVolume and waveOutGetVolume write and read the packed output volume of a wave device.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure qui suit est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend makes each button reachable from any code in the same assembly. WithEvents wraps the
    ''' field in a property, so assigning a new Button moves every Handles-clause handler from the
    ''' old instance to the new one, and setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents Button_79 As System.Windows.Forms.Button
    Friend WithEvents Button_78 As System.Windows.Forms.Button
    Friend WithEvents Button_77 As System.Windows.Forms.Button
    Friend WithEvents Button_100 As System.Windows.Forms.Button
    Friend WithEvents Button_99 As System.Windows.Forms.Button
    Friend WithEvents Button_98 As System.Windows.Forms.Button
    Friend WithEvents Button_97 As System.Windows.Forms.Button
    Friend WithEvents Button_96 As System.Windows.Forms.Button
    Friend WithEvents Button_95 As System.Windows.Forms.Button
    Friend WithEvents Button_94 As System.Windows.Forms.Button
    Friend WithEvents Button_93 As System.Windows.Forms.Button
    Friend WithEvents Button_92 As System.Windows.Forms.Button
    Friend WithEvents Button_91 As System.Windows.Forms.Button
    Friend WithEvents Button_90 As System.Windows.Forms.Button
    Friend WithEvents Button_89 As System.Windows.Forms.Button
    Friend WithEvents Button_112 As System.Windows.Forms.Button
    Friend WithEvents Button_111 As System.Windows.Forms.Button
    Friend WithEvents Button_110 As System.Windows.Forms.Button
    Friend WithEvents Button_109 As System.Windows.Forms.Button
    Friend WithEvents Button_108 As System.Windows.Forms.Button
    Friend WithEvents Button_107 As System.Windows.Forms.Button
    Friend WithEvents Button_106 As System.Windows.Forms.Button
    Friend WithEvents Button_105 As System.Windows.Forms.Button
    Friend WithEvents Button_104 As System.Windows.Forms.Button
    Friend WithEvents Button_103 As System.Windows.Forms.Button
    Friend WithEvents Button_102 As System.Windows.Forms.Button
    Friend WithEvents Button_101 As System.Windows.Forms.Button
    Friend WithEvents Button_124 As System.Windows.Forms.Button
    Friend WithEvents Button_123 As System.Windows.Forms.Button
    Friend WithEvents Button_122 As System.Windows.Forms.Button
    Friend WithEvents Button_121 As System.Windows.Forms.Button
    Friend WithEvents Button_120 As System.Windows.Forms.Button
    Friend WithEvents Button_119 As System.Windows.Forms.Button
    Friend WithEvents Button_118 As System.Windows.Forms.Button
    Friend WithEvents Button_117 As System.Windows.Forms.Button
    Friend WithEvents Button_116 As System.Windows.Forms.Button
    Friend WithEvents Button_115 As System.Windows.Forms.Button
    Friend WithEvents Button_114 As System.Windows.Forms.Button
    Friend WithEvents Button_113 As System.Windows.Forms.Button
    Friend WithEvents Button_136 As System.Windows.Forms.Button
    Friend WithEvents Button_135 As System.Windows.Forms.Button
    Friend WithEvents Button_134 As System.Windows.Forms.Button
    Friend WithEvents Button_133 As System.Windows.Forms.Button
    Friend WithEvents Button_132 As System.Windows.Forms.Button
    Friend WithEvents Button_131 As System.Windows.Forms.Button
    Friend WithEvents Button_130 As System.Windows.Forms.Button
    Friend WithEvents Button_129 As System.Windows.Forms.Button
    Friend WithEvents Button_128 As System.Windows.Forms.Button
    Friend WithEvents Button_127 As System.Windows.Forms.Button
    Friend WithEvents Button_126 As System.Windows.Forms.Button
    Friend WithEvents Button_125 As System.Windows.Forms.Button
    Friend WithEvents Button_139 As System.Windows.Forms.Button
    Friend WithEvents Button_138 As System.Windows.Forms.Button
    Friend WithEvents Button_137 As System.Windows.Forms.Button
    ''' <summary>
    ''' Declaration order has no effect at run time. On-screen position comes from each control's
    ''' own properties and tab order comes from TabIndex, not from where the field sits in this
    ''' list.
    ''' </summary>
    Friend WithEvents Button_212 As System.Windows.Forms.Button
    Friend WithEvents Button_211 As System.Windows.Forms.Button
    Friend WithEvents Button_210 As System.Windows.Forms.Button
    Friend WithEvents Button_209 As System.Windows.Forms.Button
    Friend WithEvents Button_208 As System.Windows.Forms.Button
    Friend WithEvents Button_207 As System.Windows.Forms.Button
    Friend WithEvents Button_206 As System.Windows.Forms.Button
    Friend WithEvents Button_205 As System.Windows.Forms.Button
    Friend WithEvents Button_204 As System.Windows.Forms.Button
    Friend WithEvents Button_203 As System.Windows.Forms.Button
    Friend WithEvents Button_202 As System.Windows.Forms.Button
    Friend WithEvents Button_201 As System.Windows.Forms.Button
    Friend WithEvents Button_200 As System.Windows.Forms.Button
    Friend WithEvents Button_199 As System.Windows.Forms.Button
    Friend WithEvents Button_198 As System.Windows.Forms.Button
    Friend WithEvents Button_197 As System.Windows.Forms.Button
    Friend WithEvents Button_196 As System.Windows.Forms.Button
    Friend WithEvents Button_195 As System.Windows.Forms.Button
    Friend WithEvents Button_194 As System.Windows.Forms.Button
    Friend WithEvents Button_193 As System.Windows.Forms.Button
    Friend WithEvents Button_192 As System.Windows.Forms.Button
    Friend WithEvents Button_191 As System.Windows.Forms.Button
    Friend WithEvents Button_190 As System.Windows.Forms.Button
    Friend WithEvents Button_189 As System.Windows.Forms.Button
    Friend WithEvents Button_188 As System.Windows.Forms.Button
    Friend WithEvents Button_187 As System.Windows.Forms.Button
    Friend WithEvents Button_186 As System.Windows.Forms.Button
    Friend WithEvents Button_185 As System.Windows.Forms.Button
    Friend WithEvents Button_184 As System.Windows.Forms.Button
    Friend WithEvents Button_183 As System.Windows.Forms.Button
    Friend WithEvents Button_182 As System.Windows.Forms.Button
    Friend WithEvents Button_181 As System.Windows.Forms.Button
    Friend WithEvents Button_180 As System.Windows.Forms.Button
    Friend WithEvents Button_179 As System.Windows.Forms.Button
    Friend WithEvents Button_178 As System.Windows.Forms.Button
    Friend WithEvents Button_177 As System.Windows.Forms.Button
    Friend WithEvents Button_176 As System.Windows.Forms.Button
    Friend WithEvents Button_175 As System.Windows.Forms.Button
    Friend WithEvents Button_174 As System.Windows.Forms.Button
    Friend WithEvents Button_173 As System.Windows.Forms.Button
    Friend WithEvents Button_172 As System.Windows.Forms.Button
    Friend WithEvents Button_171 As System.Windows.Forms.Button
    Friend WithEvents Button_170 As System.Windows.Forms.Button
    Friend WithEvents Button_169 As System.Windows.Forms.Button
    Friend WithEvents Button_168 As System.Windows.Forms.Button
    Friend WithEvents Button_167 As System.Windows.Forms.Button
    Friend WithEvents Button_165 As System.Windows.Forms.Button
    ''' <summary>
    ''' Each of these fields starts as Nothing, so reading a member of a button before something
    ''' assigns it raises NullReferenceException.
    ''' </summary>
    Friend WithEvents Button_164 As System.Windows.Forms.Button

    'constantes pour winmm.dll
    Public Const SND_SYNC = 0
    ''' <summary>
    ''' Passing SND_SYNC (0) to sndPlaySound blocks the calling thread, and with it the form's UI,
    ''' until the sound finishes. SND_ASYNC (1) returns as soon as playback starts.
    ''' </summary>
    Public Const SND_ASYNC = 1
    ''' <summary>
    ''' Flags are combined with Or. For example, SND_ASYNC Or SND_LOOP gives 1 Or 8 = 9, which
    ''' repeats the sound until another sndPlaySound call replaces or stops it. Looping needs the
    ''' asynchronous bit, because a synchronous loop would never return.
    ''' </summary>
    Public Const SND_LOOP = 8
    Public Const SND_STOP = 4

    'bibliothèque de fichiers sons
    Declare Function sndPlaySound Lib "winmm.dll" Alias "sndPlaySoundA" (ByVal lpszSoundName As String, ByVal uFlags As Integer) As Integer

    'déclare les fonctions de la bibliothèque winmm pour le contrôle du volume audio
    Private Declare Function waveOutSetVolume Lib "Winmm" (ByVal wDeviceID As Integer, ByVal dwVolume As Integer) As Integer
    ''' <summary>
    ''' Both volume functions take a device ID, where 0 selects the first wave output device, and
    ''' both return 0 on success. dwVolume packs two 16-bit levels, with the left channel in the low
    ''' word and the right channel in the high word, each from 0 to &amp;HFFFF; half volume on both
    ''' channels is &amp;H7FFF7FFF. Because the parameter is a signed Integer, full volume on both
    ''' channels (&amp;HFFFFFFFF) reads back as -1. Split it with And &amp;HFFFF, and for the high
    ''' word shift right by 16 and mask again. waveOutGetVolume delivers the level through the ByRef
    ''' argument, not through its return value.
    ''' </summary>
    Private Declare Function waveOutGetVolume Lib "Winmm" (ByVal wDeviceID As Integer, ByRef dwVolume As Integer) As Integer

End Class
