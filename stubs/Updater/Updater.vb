' STAND-IN for Notiloo's updater (update.exe beside Notiloo.exe), which installs a new version
' on Windows. It only says that it was started, and exits.
Module Updater
    Sub Main()
        Console.WriteLine("Notiloo updater stand-in started: no update is installed here.")
    End Sub
End Module
