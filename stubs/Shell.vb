' Stand-in for the Visual Basic run-time's Shell, whose clock programs cannot run here: this
' module of the program's own namespace wins over the import. It starts the stand-in of the named
' program (stubs/<name>.py beside the program) with the documents folder, where the clock
' programs leave their files, and returns when that program ends.
Module ShellStandIn
    Public Function Shell(ByVal PathName As String, Optional ByVal Style As AppWinStyle = AppWinStyle.MinimizedFocus) As Integer
        Dim name As String = IO.Path.GetFileNameWithoutExtension(PathName.Replace("\", "/"))
        Dim script As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "stubs", name & ".py")
        If Not IO.File.Exists(script) Then Throw New IO.FileNotFoundException("File not found: ", PathName)
        Dim program As Process = Process.Start(New ProcessStartInfo("python3", """" & script & """ """ & My.Computer.FileSystem.SpecialDirectories.MyDocuments & """") With {.UseShellExecute = False})
        program.WaitForExit()
        Return program.Id
    End Function
End Module
