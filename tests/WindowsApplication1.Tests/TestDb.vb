''' <summary>
''' Gives a test a fresh install's data: copies the VeriTabanlari/*.sdf files that the build made into a new
''' folder, and points |DataDirectory| and the working directory (Arsiv/, Logo/, Fotograflar/) at it.
''' </summary>
Public Module TestDb
    Public Function Fresh() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "wa1-" & Guid.NewGuid().ToString("N"))
        Dim target As String = Path.Combine(dir, "VeriTabanlari")
        Directory.CreateDirectory(target)
        Dim source As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VeriTabanlari")
        If Directory.Exists(source) Then
            For Each f As String In Directory.GetFiles(source, "*.sdf")
                File.Copy(f, Path.Combine(target, Path.GetFileName(f)))
            Next
        End If
        For Each d As String In {"Arsiv", "Fotograflar", "Logo"}
            Directory.CreateDirectory(Path.Combine(dir, d))
        Next
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        Environment.CurrentDirectory = dir
        Return dir
    End Function
End Module
