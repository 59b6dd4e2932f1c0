''' <summary>
''' Checks the inherited form opens in metronome mode: panel below the menu, window fitted to it,
''' default measure, sound and tempo.
''' </summary>
Public Class DemarrageTests
    Inherits AvecForm1

    <Fact>
    Public Sub Le_demarrage_ouvre_Form1_en_mode_metronome()
        Assert.Equal(New Point(0, 24), form.Panel_metronome.Location)
        Assert.Equal(New Size(form.Panel_metronome.Width + 8, form.Panel_metronome.Height + 59), form.Size)
        Assert.Equal("Aucune", form.ComboBox_mesure.Text)
        Assert.Equal("Classique", form.ComboBox_son.Text)
        Assert.Equal("100", form.Label_tempo.Text)
    End Sub

End Class
