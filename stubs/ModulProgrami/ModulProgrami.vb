' Stand-in for a Velvoro module program (the program the login starts; not part of this repo).
' It writes the arguments it was started with to VelvoroModul.args beside itself and exits.
' The file is written under another name and moved, so it never shows up empty.
Module ModulProgrami
    Sub Main(args As String())
        Dim dosya As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VelvoroModul.args")
        IO.File.WriteAllText(dosya & ".tmp", String.Join(" ", args))
        IO.File.Delete(dosya)
        IO.File.Move(dosya & ".tmp", dosya)
    End Sub
End Module
