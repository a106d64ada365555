''' <summary>
''' Form2's Clean buttons, menu items and ways of closing, through the program's own start where the start matters.
''' </summary>
Public Class Form2Tests

    ''' <summary>
    ''' Registry path under the current user that the TypedUrls test seeds and the NothingThere test
    ''' deletes first, so btnTyped meets both a present and an absent key.
    ''' </summary>
    Private Const TypedUrlsKey As String = "Software\Microsoft\Internet Explorer\TypedURLs"

    ''' <summary>Runs the program's own OnCreateSplashScreen and OnCreateMainForm and shows both forms.</summary>
    Private Shared Function Started() As Object
        ' The application object is built by reflection from Form2's assembly, and its non-public
        ' start-up hooks run splash screen first, then main form.
        Dim app = Activator.CreateInstance(GetType(Form2).Assembly.GetType("SELSARIX.My.MyApplication"))
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        app.GetType().GetMethod("OnCreateSplashScreen", flags).Invoke(app, Nothing)
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        ' The hooks only create the forms, so both are shown here; app is a late-bound Object, so
        ' SplashScreen is resolved at run time.
        app.SplashScreen.Show()
        MainForm(app).Show()
        Return app
    End Function

    Private Shared Function MainForm(ByVal app As Object) As Form2
        ' MainForm is a non-public instance property read by reflection; the implicit narrowing to
        ' Form2 throws if the main form is another type.
        Return app.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app)
    End Function

    Private Shared Function Shown() As Form2
        Dim form As New Form2()
        form.Show()
        Return form
    End Function

    Private Shared Sub Click(ByVal form As Form, ByVal name As String)
        ' Find searches nested containers; indexing (0) throws if no control has that name, and
        ' the cast throws if it is not a Button.
        CType(form.Controls.Find(name, True)(0), Button).PerformClick()
    End Sub

    Private Shared Function MenuItem(ByVal form As Form, ByVal menu As String, ByVal item As String) As ToolStripItem
        ' Menu and item are looked up by their Name keys; a missing key yields Nothing, so the
        ' caller's PerformClick then fails.
        Return CType(form.MainMenuStrip.Items(menu), ToolStripMenuItem).DropDownItems(item)
    End Function

    ''' <summary>Runs the action in a new, empty working directory, where c:\... lands under MONO_IOMAP.</summary>
    Private Shared Sub InTempDirectory(ByVal action As Action)
        Dim previous = Environment.CurrentDirectory
        ' A random file name gives a folder unique to this run.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Environment.CurrentDirectory = folder
        Try
            action()
        Finally
            ' The working directory is restored before the delete, so the folder is no longer
            ' current; the recursive delete removes whatever the action created.
            Environment.CurrentDirectory = previous
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub Start_ShowsSplashScreenThenForm2WithItsPictureAndIcon()
        Dim app = Started()
        Dim form = MainForm(app)
        Try
            Assert.IsType(Of SplashScreen1)(app.SplashScreen)
            Assert.True(form.Visible)
            Assert.NotNull(CType(form.Controls.Find("PictureBox1", True)(0), PictureBox).Image)
            Assert.NotNull(form.Icon)
        Finally
            ' Only the main form is closed here; the close test checks that closing it also
            ' disposes the splash screen.
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Close_OkCancelFileCloseAndTitleBarEachCloseTheWindowAndTheSplashScreen()
        Dim closers As New List(Of Action(Of Form2)) From {
            Sub(form) Click(form, "btnOK"),
            Sub(form) Click(form, "btnCancel"),
            Sub(form) MenuItem(form, "FileToolStripMenuItem", "CloseToolStripMenuItem").PerformClick(),
            Sub(form) form.Close()}
        For Each closer In closers
            ' Each closer gets a freshly started app, because a closed form is disposed and cannot
            ' be reused.
            Dim app = Started()
            Dim form = MainForm(app)
            closer(form)
            Assert.True(form.IsDisposed)
            ' Every route must dispose the splash screen as well, not just hide the main window.
            Assert.True(app.SplashScreen.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub About_OpensAboutBox1()
        Using form = Shown()
            MenuItem(form, "HelpToolStripMenuItem", "AboutKidsMivoBexInternetTracksCleanerToolStripMenuItem").PerformClick()
            ' Single fails if no AboutBox1 is open or more than one is, so the click must open
            ' exactly one box.
            Dim about = Application.OpenForms.OfType(Of AboutBox1)().Single()
            about.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TypedUrls_RemovesTheTypedUrlsKey()
        Using key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(TypedUrlsKey)
            ' Two values give the key content, so the check proves the whole key was removed, not
            ' just emptied.
            key.SetValue("url1", "http://one.example/")
            key.SetValue("url2", "http://two.example/")
        End Using
        Using form = Shown()
            Click(form, "btnTyped")
        End Using
        ' OpenSubKey returns Nothing only when the key no longer exists.
        Assert.Null(Microsoft.Win32.Registry.CurrentUser.OpenSubKey(TypedUrlsKey))
    End Sub

    <Fact>
    Public Sub IndexDat_DeletesTheAdministratorIndexDat()
        InTempDirectory(
            Sub()
                ' Seeds the index.dat that btnIndex should delete; FullName keeps the resolved
                ' folder so the assertion checks that same file.
                Dim folder = Directory.CreateDirectory("C:/Documents and Settings/Administrator/Local Settings/History/History.IE5").FullName
                File.WriteAllText(Path.Combine(folder, "index.dat"), "index")
                Using form = Shown()
                    Click(form, "btnIndex")
                End Using
                Assert.False(File.Exists(Path.Combine(folder, "index.dat")))
            End Sub)
    End Sub

    <Fact>
    Public Sub TempFolder_RemovesCTempWithAllItsContents()
        InTempDirectory(
            Sub()
                ' A nested folder and files check that clnTemp removes the folder recursively, not
                ' only its top-level files.
                Directory.CreateDirectory("c:/temp/sub")
                File.WriteAllText("c:/temp/one.txt", "1")
                File.WriteAllText("c:/temp/two.txt", "2")
                File.WriteAllText("c:/temp/sub/three.txt", "3")
                Using form = Shown()
                    Click(form, "clnTemp")
                End Using
                Assert.False(Directory.Exists("c:/temp"))
            End Sub)
    End Sub

    <Fact>
    Public Sub NothingThere_TypedIndexAndTempRaiseNothingAndTheWindowStaysOpen()
        ' With False, no error is raised if the key is absent, so this guarantees the missing-key
        ' case either way.
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(TypedUrlsKey, False)
        InTempDirectory(
            Sub()
                Using form = Shown()
                    Click(form, "btnTyped")
                    Click(form, "btnIndex")
                    Click(form, "clnTemp")
                    ' The form still being visible shows that none of the three clicks closed it
                    ' when their targets are missing.
                    Assert.True(form.Visible)
                End Using
            End Sub)
    End Sub
End Class
