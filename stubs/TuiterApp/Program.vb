' Stand-in for the Tuiter app that the installer installs, which is not part of this project:
' when started, it writes "Tuiter started" to Tuiter-started.txt beside itself and ends.
Module Program
    Sub Main()
        IO.File.WriteAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Tuiter-started.txt"), "Tuiter started" & vbLf)
    End Sub
End Module
