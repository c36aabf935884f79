' Stand-in for the separate updater program Exp_Zallaria_Updater.exe and the update
' service behind it. It only reports that it was asked and that no update source is reachable.
Module Updater
    Sub Main(args As String())
        Console.WriteLine("Exp_Zallaria_Updater (stand-in): asked to check for updates. Arguments: " & String.Join(" ", args))
        Console.WriteLine("No update source is reachable here; nothing to update.")
        Environment.ExitCode = 0
    End Sub
End Module
