''' <summary>
''' Gives a test a fresh install's data: copies the folders the build made (VeriTabanlari, Arsiv, Fotograflar,
''' Logo) into a new folder, and points |DataDirectory| and the working directory (Arsiv/, Logo/, Fotograflar/) at it. The
''' program's GetSetting/SaveSetting values live in a home folder of the test run's own, emptied for each test.
''' </summary>
Public Module TestDb
    Private ReadOnly Home As String = OwnHome()

    Private Function OwnHome() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "wa1-home-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Environment.SetEnvironmentVariable("HOME", dir)
        Return dir
    End Function

    Public Function Fresh() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "wa1-" & Guid.NewGuid().ToString("N"))
        For Each d As String In {"VeriTabanlari", "Arsiv", "Fotograflar", "Logo"}
            Dim source As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, d)
            Directory.CreateDirectory(Path.Combine(dir, d))
            If Directory.Exists(source) Then
                For Each f As String In Directory.GetFiles(source, "*", SearchOption.AllDirectories)
                    Dim copy As String = Path.Combine(dir, d, f.Substring(source.Length + 1))
                    Directory.CreateDirectory(Path.GetDirectoryName(copy))
                    File.Copy(f, copy)
                Next
            End If
        Next
        Try
            DeleteSetting("Printer")
        Catch ex As ArgumentException
        End Try
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        Environment.CurrentDirectory = dir
        Return dir
    End Function
End Module
