Imports System.IO

' Sets up what the program reads at its start: a data folder of companies (copies of the template database),
' chosen through the program's own "Custom" location files c:\DordaFenDbLocMode.txt and c:\DordaFenDbPath.txt.
Public Module Workspace
    Public ReadOnly Template As String = Path.Combine(Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location), "Data", "EMTData", "RPData.accdb")

    Public Function NewDataFolder(ParamArray companies() As String) As String
        Dim folder = Path.Combine(Path.GetTempPath(), "rp-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        For Each name In companies
            File.Copy(Template, Path.Combine(folder, name & ".accdb"))
        Next
        UseDataFolder(folder)
        Return folder
    End Function

    ' Points the program's data location ("Custom") at a folder.
    Public Sub UseDataFolder(folder As String)
        Directory.CreateDirectory("c:")
        File.WriteAllText("c:/DordaFenDbLocMode.txt", "Custom" & vbCrLf)
        File.WriteAllText("c:/DordaFenDbPath.txt", folder & vbCrLf)
    End Sub
End Module
