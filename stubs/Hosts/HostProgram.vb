' Stand-in for the desktop's host programs that the program starts: WordPad (wordpad.exe), Paint
' (mspaint.exe) and the browser opener (xdg-open). A host program is not rebuilt: this one only tells
' what it was asked to open, on its output and, where HOSTS_LOG names a file, as a line in that file,
' and ends at once.
Module HostProgram

    Sub Main(ByVal args() As String)
        Dim line As String = IO.Path.GetFileNameWithoutExtension(Environment.GetCommandLineArgs()(0)) & " " & String.Join(" ", args)
        Console.WriteLine(line)
        Dim logFile As String = Environment.GetEnvironmentVariable("HOSTS_LOG")
        If Not String.IsNullOrEmpty(logFile) Then IO.File.AppendAllText(logFile, line & Environment.NewLine)
    End Sub

End Module
