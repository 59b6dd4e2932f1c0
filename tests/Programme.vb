Imports System.Collections.Generic
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

' Tests share one display: they run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Each test opens its own Form1 through the program's start, and closes it after.</summary>
Public MustInherit Class AvecForm1
    Implements IDisposable

    Protected ReadOnly form As Quabenia.Form1 = Demarrer()

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

End Class

Module Programme

    Private Const Membre = BindingFlags.Instance Or BindingFlags.NonPublic

    ''' <summary>
    ''' Opens Form1 as the program's start does: My.Application's OnCreateMainForm names the main
    ''' form, which is then shown, so that its Load event runs.
    ''' </summary>
    Function Demarrer() As Quabenia.Form1
        Dim type = GetType(Quabenia.Form1).Assembly.GetType("Quabenia.My.MyApplication")
        Dim application = Activator.CreateInstance(type, True)
        type.GetMethod("OnCreateMainForm", Membre).Invoke(application, Nothing)
        Dim form As Quabenia.Form1 = type.GetProperty("MainForm", Membre).GetValue(application)
        form.Show()
        Return form
    End Function

    <DllImport("libc")> Private Function dup(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function dup2(ByVal fd As Integer, ByVal fd2 As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function open(ByVal path As String, ByVal flags As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function close(ByVal fd As Integer) As Integer
    End Function

    ''' <summary>
    ''' Runs Timer1's tick n times, as the running timer would, and tells for each beat the clips
    ''' played, then Label_temps and the pendulum's side, as "classique_ding 2 droite". The winmm
    ''' stand-in reports each clip on standard error, which is sent to a file meanwhile.
    ''' </summary>
    Function Battre(ByVal form As Quabenia.Form1, ByVal n As Integer) As String()
        Dim journal = IO.Path.GetTempFileName()
        Dim sortie = dup(2)
        Dim fichier = open(journal, 1)
        dup2(fichier, 2)
        close(fichier)
        Dim temps As New List(Of String)
        Try
            Dim lus = 0
            For i = 1 To n
                GetType(Quabenia.Form1).GetMethod("Timer1_Tick", Membre).Invoke(form, {form.Timer1, EventArgs.Empty})
                Dim lignes = IO.File.ReadAllLines(journal)
                Dim clips As New List(Of String)
                For Each ligne In lignes.Skip(lus)
                    clips.Add(Regex.Match(ligne, "sons/(\w+)\.wav").Groups(1).Value)
                Next
                lus = lignes.Length
                Dim cote = If(form.PictureBox_metronimo.Image Is form.PictureBox_metronimo_gauche.Image, "gauche",
                              If(form.PictureBox_metronimo.Image Is form.PictureBox_metronimo_droite.Image, "droite", "?"))
                temps.Add(String.Join("+", clips) & " " & form.Label_temps.Text & " " & cote)
            Next
        Finally
            dup2(sortie, 2)
            close(sortie)
            IO.File.Delete(journal)
        End Try
        Return temps.ToArray()
    End Function

End Module
