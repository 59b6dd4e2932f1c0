Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button_play As System.Windows.Forms.Button
    Friend WithEvents Label_tempo As System.Windows.Forms.Label
    Friend WithEvents Button_stop As System.Windows.Forms.Button
    Friend WithEvents Button_moins As System.Windows.Forms.Button
    Friend WithEvents Button_plus As System.Windows.Forms.Button
    Friend WithEvents PictureBox_metronimo As System.Windows.Forms.PictureBox
    Friend WithEvents Button_40 As System.Windows.Forms.Button
    Friend WithEvents Button_41 As System.Windows.Forms.Button
    Friend WithEvents Button_43 As System.Windows.Forms.Button
    Friend WithEvents Button_42 As System.Windows.Forms.Button
    Friend WithEvents Button_45 As System.Windows.Forms.Button
    Friend WithEvents Button_44 As System.Windows.Forms.Button
    Friend WithEvents Button_51 As System.Windows.Forms.Button
    Friend WithEvents Button_50 As System.Windows.Forms.Button
    Friend WithEvents Button_49 As System.Windows.Forms.Button
    Friend WithEvents Button_48 As System.Windows.Forms.Button
    Friend WithEvents Button_47 As System.Windows.Forms.Button
    Friend WithEvents Button_46 As System.Windows.Forms.Button
    Friend WithEvents Button_63 As System.Windows.Forms.Button
    Friend WithEvents Button_62 As System.Windows.Forms.Button
    Friend WithEvents Button_61 As System.Windows.Forms.Button
    Friend WithEvents Button_60 As System.Windows.Forms.Button
    Friend WithEvents Button_59 As System.Windows.Forms.Button
    Friend WithEvents Button_58 As System.Windows.Forms.Button
    Friend WithEvents Button_57 As System.Windows.Forms.Button
    Friend WithEvents Button_56 As System.Windows.Forms.Button
    Friend WithEvents Button_55 As System.Windows.Forms.Button
    Friend WithEvents Button_54 As System.Windows.Forms.Button
    Friend WithEvents Button_53 As System.Windows.Forms.Button
    Friend WithEvents Button_52 As System.Windows.Forms.Button
    Friend WithEvents Button_76 As System.Windows.Forms.Button
    Friend WithEvents Button_75 As System.Windows.Forms.Button
    Friend WithEvents Button_74 As System.Windows.Forms.Button
    Friend WithEvents Button_73 As System.Windows.Forms.Button
    Friend WithEvents Button_72 As System.Windows.Forms.Button
    Friend WithEvents Button_71 As System.Windows.Forms.Button
    Friend WithEvents Button_70 As System.Windows.Forms.Button
    Friend WithEvents Button_69 As System.Windows.Forms.Button
    Friend WithEvents Button_68 As System.Windows.Forms.Button
    Friend WithEvents Button_67 As System.Windows.Forms.Button
    Friend WithEvents Button_65 As System.Windows.Forms.Button
    Friend WithEvents Button_64 As System.Windows.Forms.Button
    Friend WithEvents Button_88 As System.Windows.Forms.Button
    Friend WithEvents Button_87 As System.Windows.Forms.Button
    Friend WithEvents Button_86 As System.Windows.Forms.Button
    Friend WithEvents Button_85 As System.Windows.Forms.Button
    Friend WithEvents Button_84 As System.Windows.Forms.Button
    Friend WithEvents Button_83 As System.Windows.Forms.Button
    Friend WithEvents Button_82 As System.Windows.Forms.Button
    Friend WithEvents Button_81 As System.Windows.Forms.Button
    Friend WithEvents Button_80 As System.Windows.Forms.Button

End Class
