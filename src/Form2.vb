Imports System.IO
''' <summary>
''' Cleaner Form
''' This form provides functions to remove internet, typed url and history files from the harddrive.
''' </summary>
Public Class Form2


    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' An error before the loop ends the routine silently at ExitPoint. From the loop on, each file,
    ''' in subfolders too, is tried even if an earlier one is locked. The cookie, history and
    ''' recent-list routines below work the same way.
    ''' </summary>
    Public Sub DelIECache()
        'Clean Internet Cache
        On Error GoTo ExitPoint
        Dim DirInf As New DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache))
        ' A missing folder is created here and then deleted again at the end, so no error is
        ' raised when there is nothing to clean.
        If Not DirInf.Exists Then
            DirInf.Create()
        End If


        'Clear All the other files...
        File.SetAttributes(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache), FileAttributes.Normal)
        'This will get all the files in the directory
        Dim files As String()
        files = Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache), "*", SearchOption.AllDirectories)
        On Error Resume Next
        'This will recurse threw the loop to delete all of the files
        For Each fileName As String In files
            ' Resetting the attributes first stops a read-only file from making Delete fail.
            File.SetAttributes(fileName, FileAttributes.Normal)
            File.Delete(fileName)
        Next
        ' This removes the special folder itself along with any subfolders, not just the files
        ' deleted by the loop.
        DirInf.Delete(True)

ExitPoint:
    End Sub
    Public Sub DelIECookies()
        On Error GoTo ExitPoint
        Dim DirInf As New DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.Cookies))
        If Not DirInf.Exists Then
            DirInf.Create()
        End If


        'Clear All the other files...
        File.SetAttributes(Environment.GetFolderPath(Environment.SpecialFolder.Cookies), FileAttributes.Normal)
        'This will get all the files in the directory
        Dim files As String()
        files = Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.Cookies), "*", SearchOption.AllDirectories)
        On Error Resume Next
        'This will recurse threw the loop to delete all of the files
        For Each fileName As String In files
            File.SetAttributes(fileName, FileAttributes.Normal)
            File.Delete(fileName)
        Next
        DirInf.Delete(True)

ExitPoint:
    End Sub
    Public Sub DelIEHistory()
        On Error GoTo ExitPoint
        Dim DirInf As New DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.History))
        If Not DirInf.Exists Then
            DirInf.Create()
        End If


        'Clear All the other files...
        File.SetAttributes(Environment.GetFolderPath(Environment.SpecialFolder.History), FileAttributes.Normal)
        'This will get all the files in the directory
        Dim files As String()
        files = Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.History), "*", SearchOption.AllDirectories)
        On Error Resume Next
        'This will recurse threw the loop to delete all of the files
        For Each fileName As String In files
            File.SetAttributes(fileName, FileAttributes.Normal)
            File.Delete(fileName)
        Next
        DirInf.Delete(True)

ExitPoint:
    End Sub
    Public Sub DelRecent()
        On Error Resume Next
        On Error GoTo ExitPoint
        Dim DirInf As New DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.Recent))
        If Not DirInf.Exists Then
            DirInf.Create()
        End If


        'Clear All the other files...
        File.SetAttributes(Environment.GetFolderPath(Environment.SpecialFolder.Recent), FileAttributes.Normal)
        'This will get all the files in the directory
        Dim files As String()
        files = Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.Recent), "*", SearchOption.AllDirectories)
        On Error Resume Next
        'This will recurse threw the loop to delete all of the files
        For Each fileName As String In files
            File.SetAttributes(fileName, FileAttributes.Normal)
            File.Delete(fileName)
        Next
        DirInf.Delete(True)

ExitPoint:
    End Sub
    Private Sub btnCookie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCookie.Click
        DelIECookies()

    End Sub

    Private Sub btnHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHistory.Click
        DelIEHistory()
    End Sub

    Private Sub btnRecent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecent.Click
        DelRecent()
    End Sub

    Private Sub btnCache_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCache.Click
        DelIECache()
    End Sub

    Private Sub btnTemporary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTemporary.Click
        ' Any error raised inside Module1.Main is caught here and the click simply ends.
        On Error Resume Next
        Module1.Main()
    End Sub

    Private Sub btnTyped_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTyped.Click
        ' Passing False means a missing TypedURLs key is ignored instead of raising an error.
        ' There is no error handler in this method.
        My.Computer.Registry.CurrentUser.DeleteSubKey("Software\Microsoft\Internet Explorer\TypedURLs", False)
    End Sub

    Private Sub btnIndex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndex.Click
        ' Find the "Internet History" folder.
        Dim historyFolder As String
        historyFolder = Environment.GetFolderPath(Environment.SpecialFolder.History)
        ' From here on each delete is tried even if an earlier one fails because its file is
        ' missing or in use.
        On Error Resume Next
        My.Computer.FileSystem.DeleteFile(historyFolder & "\History.IE5\index.dat")
        My.Computer.FileSystem.DeleteFile("C:\Documents and Settings\Administrator\Local Settings\History\History.IE5\index.dat")
    End Sub

    Private Sub clnTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clnTemp.Click
        On Error Resume Next
        ' Deleting the whole folder removes c:\temp itself. Errors from locked files are swallowed
        ' by Resume Next.
        My.Computer.FileSystem.DeleteDirectory("c:\temp", FileIO.DeleteDirectoryOption.DeleteAllContents)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The splash screen is closed on every exit path. FormClosed below closes it again when
        ' this form closes.
        SplashScreen1.Close()
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        SplashScreen1.Close()
        Me.Close()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        SplashScreen1.Close()
        Me.Close()
    End Sub

    Private Sub AboutKidsMivoBexInternetTracksCleanerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKidsMivoBexInternetTracksCleanerToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub KidsMivoBexWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KidsMivoBexWebsiteToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    ''' <summary>
    ''' This also runs when the window is closed from the title bar, which bypasses the OK, Cancel
    ''' and Close handlers.
    ''' </summary>
    Private Sub Form2_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        SplashScreen1.Close()
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
