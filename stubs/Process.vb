' Stand-in for the Windows shell behind Process.Start: the file association that opens an .oft
' template in Outlook, and the default browser. Mono cannot reach either here. VB finds this class
' in the global namespace before the imported System.Diagnostics.Process, so the program's calls
' come here unchanged. What is not started through the shell goes on to the real Process.
Imports System.ComponentModel
Imports System.IO

Public Class Process
    Inherits System.Diagnostics.Process

    Public Shared Shadows Function Start(fileName As String) As System.Diagnostics.Process
        Open(fileName)
        Return Nothing
    End Function

    Public Shadows Function Start() As Boolean
        If Not StartInfo.UseShellExecute Then Return MyBase.Start()
        Open(StartInfo.FileName)
        Return False
    End Function

    Private Shared Sub Open(target As String)
        If target Like "http://*" OrElse target Like "https://*" Then
            Console.WriteLine("Browser: opened " & target)
            Return
        End If
        ' A file: URI or a path; the program joins names to its folder with a backslash.
        Dim path = target
        If path.StartsWith("file:") Then path = path.Substring(5)
        path = path.Replace("\"c, IO.Path.DirectorySeparatorChar)
        If Not File.Exists(path) Then Throw New Win32Exception(2) ' The file is not found, as on Windows.
        ' The file association of .oft: Outlook opens the template as a new message.
        Console.WriteLine("Outlook: new message from template " & path)
        Console.WriteLine(File.ReadAllText(path))
    End Sub
End Class
