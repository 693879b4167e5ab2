' Stand-in for the O.T.I.I.S setup program served by the update-server stand-in: it installs
' nothing and records in the temp folder's OTIISSetup.log that the updater started it.
Module Setup
    Sub Main(ByVal args() As String)
        Dim line As String = Date.Now.ToString("s") & " setup started from " & System.Reflection.Assembly.GetExecutingAssembly().Location & " " & String.Join(" ", args)
        IO.File.AppendAllText(IO.Path.Combine(IO.Path.GetTempPath(), "OTIISSetup.log"), line & Environment.NewLine)
        Console.WriteLine(line)
    End Sub
End Module
