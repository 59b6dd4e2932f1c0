' Stands in for Sndvol32.exe, Windows' volume control, which this machine lacks: it says so and exits.
Module Sndvol32

    Sub Main()
        Console.WriteLine("Sndvol32 : ce programme tient la place du contrôle du volume de Windows.")
    End Sub

End Module
