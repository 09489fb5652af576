' A stand-in for sndrec32.exe, the Windows sound recorder ("Záznam zvuku"), which can't be had here.
' It edits nothing: it reports each file that it was asked to open, on its output and in
' sndrec32.log in the temporary folder.
Module Sndrec32

    Sub Main(ByVal args As String())
        For Each file As String In args
            Dim report As String = "sndrec32 (stand-in): open " & file
            Console.WriteLine(report)
            IO.File.AppendAllText(IO.Path.Combine(IO.Path.GetTempPath(), "sndrec32.log"), report & Environment.NewLine)
        Next
    End Sub
End Module
