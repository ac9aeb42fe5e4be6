' Stand-in for the games that the namemakers start (SoF2MP.exe, CoD2MP.exe, Quake3.exe, ET.exe),
' which are host programs of their own and not part of this project. Started, a copy writes one
' line naming its own file and its working directory to standard output and to a .log file of its
' own name beside itself, so that a run can be seen.
Imports System.IO

Module GameStandIn

    Sub Main()
        Dim self = Reflection.Assembly.GetEntryAssembly().Location
        Dim line = Path.GetFileName(self) & " started in " & Environment.CurrentDirectory
        Console.WriteLine(line)
        File.AppendAllText(Path.ChangeExtension(self, ".log"), line & Environment.NewLine)
    End Sub
End Module
