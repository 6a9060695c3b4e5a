' Update installer stand-in (not the real installer): the program downloads it from its loadsetup
' address and starts it. Started, it leaves a mark that it ran, a line in installed.log beside itself,
' and ends.
Imports System.IO

Module UpdateInstaller
    Sub Main()
        ' The program starts it by a path with a backslash, which Mono keeps in the assembly's location.
        Dim folder As String = Path.GetDirectoryName(Reflection.Assembly.GetEntryAssembly().Location.Replace("\"c, Path.DirectorySeparatorChar))
        File.AppendAllText(Path.Combine(folder, "installed.log"), "update installer ran " & DateTime.Now.ToString("s") & Environment.NewLine)
    End Sub
End Module
