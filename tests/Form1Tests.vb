<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs Form1 as the program does, in a working folder of its own that each test lays out and
''' makes current, since the menu reads and starts everything from CurDir().
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly boxes As New MessageBoxes
    Private ReadOnly menu As New cdmenu.Form1

    Public Sub New()
        Directory.CreateDirectory(folder)
        ChDir(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        menu.Dispose()
        boxes.Dispose()
        ChDir(Path.GetTempPath())
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub StartShowsTheVersionFromTheWorkingFolder()
        File.WriteAllText(Path.Combine(folder, "version.txt"), "7.1")
        menu.Show()
        Assert.Empty(boxes.Texts)
        Assert.Equal("Version 7.1", menu.Controls("verLabel").Text)
    End Sub
End Class
