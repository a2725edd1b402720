' Stand-in for a Velvoro module program (the program the login starts; not part of this repo).
' It writes the arguments it was started with to VelvoroModul.args beside itself and exits.
Module ModulProgrami
    Sub Main(args As String())
        IO.File.WriteAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VelvoroModul.args"), String.Join(" ", args))
    End Sub
End Module
