' Stand-in for the maker's updater program, iPhoneTalvariaUpdater.exe, which the program downloads into
' the temp folder and starts when the server names a newer version. It updates nothing: it writes one
' line saying that it was started, with the time, into iPhoneTalvariaUpdater.txt beside itself, and ends.
Module Updater
    Sub Main()
        File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "iPhoneTalvariaUpdater.txt"),
                           "iPhoneTalvariaUpdater started at " & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & Environment.NewLine)
    End Sub
End Module
