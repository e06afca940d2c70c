Imports System.IO

''' <summary>Map folders and files that the tests make for themselves.</summary>
Public Module Maps
    Public Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "capybara-tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function
End Module
