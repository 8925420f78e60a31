Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs Form1 as the program does, in a working folder of its own that each test lays out and
''' makes current, since the menu reads and starts everything from CurDir().
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own random folder under the
    ''' temp path and never sees another test's files.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' The box watcher's timer starts as it is built, before the menu exists, so any box opened
    ''' during Show or a click is recorded and answered.
    ''' </summary>
    Private ReadOnly boxes As New MessageBoxes
    Private ReadOnly menu As New cdmenu.Form1

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' ChDir changes the current folder for the whole process, which is why the assembly
        ' attribute turns off parallel tests; the menu resolves every file against this folder.
        ChDir(folder)
        ' Every test starts with version 7.1 on disk, and tests that need the missing case delete
        ' the file.
        File.WriteAllText(Path.Combine(folder, "version.txt"), "7.1")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        menu.Dispose()
        boxes.Dispose()
        ' Leaving the folder before deleting it means the next test does not start with a deleted
        ' folder as the current one.
        ChDir(Path.GetTempPath())
        Directory.Delete(folder, True)
    End Sub

    Private Function Button(name As String) As Button
        Return CType(menu.Controls(name), Button)
    End Function

    Private Function Picture(name As String) As Image
        Return menu.Controls(name).BackgroundImage
    End Function

    ''' <summary>Lays out a program that, when started, leaves a file named started in its working folder.</summary>
    Private Sub LayOutProgram(relativePath As String)
        Dim program As String = Path.Combine(folder, relativePath)
        Directory.CreateDirectory(Path.GetDirectoryName(program))
        ' The script writes $0, the path it was started by, into a file named started in the
        ' current folder, so a test can check which program the menu launched.
        File.WriteAllText(program, "#!/bin/sh" & vbLf & "echo ""$0"" > started" & vbLf)
        ' Waiting for chmod to finish makes the script executable before any click can try to
        ' start it.
        Process.Start("chmod", "755 " & program).WaitForExit()
    End Sub

    Private Function StartedProgram() As String
        Dim marker As String = Path.Combine(folder, "started")
        ' The started program runs in its own process, so this polls up to 100 times at 100 ms,
        ' about ten seconds; the length check avoids reading the marker before echo has written
        ' it.
        For wait As Integer = 1 To 100
            If File.Exists(marker) AndAlso New FileInfo(marker).Length > 0 Then Return File.ReadAllText(marker).Trim()
            Threading.Thread.Sleep(100)
        Next
        ' Nothing makes the caller's EndsWith assertion fail when no program started.
        Return Nothing
    End Function

    Private Sub Raise(target As Control, handler As String, e As EventArgs)
        ' The mouse handlers are protected members of Control, so reflection calls them by name
        ' with the one event argument.
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    <Fact>
    Public Sub StartShowsTheVersionFromTheWorkingFolder()
        menu.Show()
        Assert.Empty(boxes.Texts)
        Assert.Equal("Version 7.1", menu.Controls("verLabel").Text)
    End Sub

    <Fact>
    Public Sub StartWithoutVersionFileSaysSoAndShowsNoNumber()
        File.Delete(Path.Combine(folder, "version.txt"))
        menu.Show()
        ' A missing version file gives exactly one box, and the label keeps only its "Version "
        ' prefix.
        Assert.Contains(" Record could not be loaded ", Assert.Single(boxes.Texts))
        Assert.Equal("Version ", menu.Controls("verLabel").Text)
    End Sub

    <Fact>
    Public Sub MainButtonStartsSetupFromTheWorkingFolder()
        LayOutProgram("Setup.exe")
        menu.Show()
        Button("mainBut").PerformClick()
        ' The script reports a Unix path, so only the path's end is compared.
        Assert.EndsWith("/Setup.exe", StartedProgram())
        Assert.Empty(boxes.Texts)
    End Sub

    <Fact>
    Public Sub MissingProgramIsNamedInTheMessage()
        menu.Show()
        Button("updateBut").PerformClick()
        ' The expected message joins the working folder and the program name with a backslash,
        ' matching how the message text is built.
        Assert.Equal({"PROGRAM FILE COULD NOT LOAD " & folder & "\update.exe"}, boxes.Texts)
    End Sub

    <Fact>
    Public Sub AdobeButtonStartsTheSetupInItsSubfolder()
        LayOutProgram(Path.Combine("adobex", "setup.exe"))
        menu.Show()
        Button("adobeBut").PerformClick()
        Assert.EndsWith("/adobex/setup.exe", StartedProgram())
        Assert.Empty(boxes.Texts)
    End Sub

    <Fact>
    Public Sub MissingOfficeOffersTheDownloadAndCancelEndsThere()
        Const question As String = "Open Office was not found do you wish to down load it from the MILELOR web site? "
        menu.Show()
        ' With Cancel the question is the only box; with OK a second question follows, then a load
        ' failure, since this host cannot open the download.
        boxes.Answer = DialogResult.Cancel
        Button("officeBut").PerformClick()
        Assert.Equal({question}, boxes.Texts)
        boxes.Answer = DialogResult.OK
        Button("officeBut").PerformClick()
        Assert.Equal({question, question, "PROGRAM FILE COULD NOT LOAD http://www.garronex.com.au/download/OpenOffice.exe"}, boxes.Texts)
    End Sub

    <Fact>
    Public Sub WebPagesAndTheFolderAreNamedWhenThisHostCannotOpenThem()
        menu.Show()
        Button("bwhomeBut").PerformClick()
        Button("upWebButn").PerformClick()
        Button("toolsBut").PerformClick()
        ' Each of the three buttons shows one failure box, in click order.
        Assert.Equal({"PROGRAM FILE COULD NOT LOAD Http://www.garronex.com.au/index.html",
                      "PROGRAM FILE COULD NOT LOAD Http://www.garronex.com.au/update.html",
                      "PROGRAM FILE COULD NOT LOAD " & folder & "\"}, boxes.Texts)
    End Sub

    <Fact>
    Public Sub HelpNamesTheHelpPageOfTheWorkingFolder()
        menu.Show()
        Button("helpBut").PerformClick()
        Assert.Equal({"HELP FILES COULD NOT LOAD " & folder & "\bw\help\cdsetup.htm"}, boxes.Texts)
    End Sub

    <Fact>
    Public Sub ButtonShowsHoverAndPressImagesUntilClicked()
        Dim main As Button = Button("mainBut")
        ' The button's own image is captured first so the leave event can be checked against it.
        Dim face As Image = main.BackgroundImage
        menu.Show()
        Raise(main, "OnMouseEnter", EventArgs.Empty)
        Assert.Same(Picture("P2"), main.BackgroundImage)
        Raise(main, "OnMouseLeave", EventArgs.Empty)
        Assert.Same(face, main.BackgroundImage)
        Raise(main, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.Same(Picture("p3"), main.BackgroundImage)
        ' After a click, entering and leaving no longer change the image away from p3.
        main.PerformClick()
        Raise(main, "OnMouseEnter", EventArgs.Empty)
        Assert.Same(Picture("p3"), main.BackgroundImage)
        Raise(main, "OnMouseLeave", EventArgs.Empty)
        Assert.Same(Picture("p3"), main.BackgroundImage)
    End Sub

    <Fact>
    Public Sub TextWrittenToAFileIsReadBack()
        Dim note As String = Path.Combine(folder, "note.txt")
        Dim back As String = Nothing
        ' A mode of 1 writes the text to the file and 0 reads it back into back.
        menu.loadfiletext(note, "written by the menu", 1)
        menu.loadfiletext(note, back, 0)
        Assert.Equal("written by the menu", back)
        Assert.Empty(boxes.Texts)
    End Sub
End Class
