Imports System.Reflection

' Tests share one display: they run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens Form1 as the program's start does: My.Application's OnCreateMainForm names the main
''' form, which is then shown, so that its Load event runs.
''' </summary>
Module Programme

    Function Demarrer() As Quabenia.Form1
        Dim type = GetType(Quabenia.Form1).Assembly.GetType("Quabenia.My.MyApplication")
        Dim application = Activator.CreateInstance(type, True)
        Const Membre = BindingFlags.Instance Or BindingFlags.NonPublic
        type.GetMethod("OnCreateMainForm", Membre).Invoke(application, Nothing)
        Dim form As Quabenia.Form1 = type.GetProperty("MainForm", Membre).GetValue(application)
        form.Show()
        Return form
    End Function

End Module
