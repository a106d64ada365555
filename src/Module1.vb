Module Module1

    ''' <summary>
    ''' Cleans the Temporary Internet Files: every file under the InternetCache folder, those in
    ''' its subfolders included. A file that cannot be deleted is skipped and the rest are still deleted.
    ''' </summary>
    Sub Main()
        On Error Resume Next
        For Each fileName As String In My.Computer.FileSystem.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache), FileIO.SearchOption.SearchAllSubDirectories)
            My.Computer.FileSystem.DeleteFile(fileName)
        Next
    End Sub
End Module
