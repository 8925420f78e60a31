Imports System.IO

Public Class Form1

    ''' <summary>
    ''' Click-done flags, one per button, all starting at 0. A Click handler sets its flag to 1, and
    ''' from then on that button's hover and press handlers stop swapping its image. Because
    ''' MouseDown fires before Click, a clicked button keeps the pressed image from p3.
    ''' </summary>
    Dim b1done As Integer = 0
    Dim b2done As Integer = 0
    Dim b3done As Integer = 0
    Dim b4done As Integer = 0
    Dim b9done As Integer = 0
    Dim b5done As Integer = 0
    Dim b6done As Integer = 0
    Dim b7done As Integer = 0
    Dim b8done As Integer = 0
    ''' <summary>
    ''' Receives the version text by reference from loadfiletext during Form1_Load. If the read
    ''' fails, it stays Nothing.
    ''' </summary>
    Dim textstr As String
    ''' <summary>
    ''' Set by each launch routine before its error handler is armed, so the failure message can
    ''' name the exact path or address that was tried.
    ''' </summary>
    Dim launchTarget As String
    ''' <summary>
    ''' Reads the whole file into textstr when rw is 0. Any other rw value overwrites the file with
    ''' textstr, since append is False.
    ''' </summary>
    Public Sub loadfiletext(ByVal openname As String, ByRef textstr As String, ByVal rw As Integer)
        ' Counts consecutive retries for the current failure. It resets to 0 only when the user
        ' picks Retry.
        Dim errcount As Integer = 0
        ' Errors raised by either branch below jump to the handler at hand, which may Resume back
        ' to the failing statement.
        On Error GoTo hand
        If (rw = 0) Then
            textstr = My.Computer.FileSystem.ReadAllText(openname)

        Else
            My.Computer.FileSystem.WriteAllText(openname, textstr, False)

        End If
        Exit Sub
hand:
        ' Only error numbers 70 and 75 are retried. Any other error skips straight to the message
        ' at the end.
        If Err.Number = 70 Or Err.Number = 75 Then
            ' Waits one second before each retry, so six failed attempts take about six seconds
            ' before the user is asked.
            System.Threading.Thread.Sleep(1000)
            errcount = errcount + 1
            ' After the sixth retry in a row, the user is shown a system-modal Retry/Cancel box.
            ' If they pick Cancel, nothing inside this If runs, and control falls through to the
            ' final message.
            If errcount = 6 Then
                If MsgBox(openname + " is " + Err.Description + " - " + Str(Err.Number), vbRetryCancel + vbSystemModal, "File locked") = vbRetry Then
                    errcount = 0
                    ' Resume re-runs the statement that raised the error, which is the ReadAllText
                    ' or WriteAllText call.
                    Resume

                End If
            Else
                ' Silent retry. It runs again until the error clears or errcount reaches 6.
                Resume
            End If
        End If
        ' Reached for errors that are not retried, or after Cancel. A failed read leaves textstr
        ' unchanged for the caller.
        MsgBox(openname + " Record could not be loaded " + Str(Err.Number) + " - " + Err.Description)
    End Sub

    ''' <summary>
    ''' Loads the version string once, when the form opens.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The path is built from CurDir(), so it depends on the process's current directory rather
        ' than the executable's folder.
        loadfiletext(CurDir() + "\version.txt", textstr, 0)
        ' If the read failed, textstr is still Nothing; Trim turns that into an empty string, so
        ' the label reads just "Version ".
        Me.verLabel.Text = "Version " + Trim(textstr)

    End Sub


    ''' <summary>
    ''' Hover pattern shared by every button: MouseEnter saves the current image into p9 and shows a
    ''' hover image. MouseDown shows p3. MouseLeave puts back the image saved in p9. Only one image
    ''' can be held in p9 at a time, so restoring depends on enter and leave events coming in pairs.
    ''' </summary>
    Private Sub mainBut_MouseEnter(sender As Object, e As EventArgs) Handles mainBut.MouseEnter
        ' Saving must happen before the swap below, or p9 would capture the hover image instead of
        ' the normal one.
        If b1done = 0 Then
            p9.BackgroundImage = mainBut.BackgroundImage
        End If
        If b1done = 0 Then
            mainBut.BackgroundImage = P2.BackgroundImage
        End If
    End Sub


    ''' <summary>
    ''' Restores the image saved by MouseEnter, unless the button has already been clicked.
    ''' </summary>
    Private Sub mainBut_MouseLeave(sender As Object, e As EventArgs) Handles mainBut.MouseLeave
        If b1done = 0 Then
            mainBut.BackgroundImage = p9.BackgroundImage
        End If
    End Sub

    ''' <summary>
    ''' Sets the flag first so the later MouseLeave will not restore the image. Then it launches a
    ''' program relative to the current directory.
    ''' </summary>
    Private Sub mainBut_Click(sender As Object, e As EventArgs) Handles mainBut.Click
        b1done = 1
        ' Process.Start returns without waiting for the child to exit, so the wait cursor only
        ' covers the launch itself.
        Me.Cursor = Cursors.WaitCursor
        Call loadprogram("Setup.exe")
        ' Lets queued window messages run before the cursor is reset.
        Application.DoEvents()
        Me.Cursor = Cursors.Default

    End Sub


    Private Sub mainBut_MouseDown(sender As Object, e As MouseEventArgs) Handles mainBut.MouseDown
        If b1done = 0 Then
            mainBut.BackgroundImage = p3.BackgroundImage
        End If
    End Sub

    Private Sub updateBut_Click(sender As Object, e As EventArgs) Handles updateBut.Click

        b2done = 1
        Me.Cursor = Cursors.WaitCursor
        Call loadprogram("update.exe")
        Application.DoEvents()
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub updateBut_MouseDown(sender As Object, e As MouseEventArgs) Handles updateBut.MouseDown
        If b2done = 0 Then
            updateBut.BackgroundImage = p3.BackgroundImage
        End If
    End Sub


    Private Sub updateBut_MouseEnter(sender As Object, e As EventArgs) Handles updateBut.MouseEnter
        If b2done = 0 Then
            p9.BackgroundImage = updateBut.BackgroundImage
        End If
        If b2done = 0 Then
            updateBut.BackgroundImage = P2.BackgroundImage
        End If
    End Sub

    Private Sub updateBut_MouseLeave(sender As Object, e As EventArgs) Handles updateBut.MouseLeave
        If b2done = 0 Then
            updateBut.BackgroundImage = p9.BackgroundImage
        End If
    End Sub

    Private Sub mobBut_Click(sender As Object, e As EventArgs) Handles mobBut.Click

        Me.Cursor = Cursors.WaitCursor
        b3done = 1
        Call loadprogram("mob_setup.exe")
        Application.DoEvents()
        Me.Cursor = Cursors.Default

    End Sub


    Private Sub mobBut_MouseDown(sender As Object, e As MouseEventArgs) Handles mobBut.MouseDown
        If b3done = 0 Then
            mobBut.BackgroundImage = p3.BackgroundImage
        End If
    End Sub


    Private Sub mobBut_MouseEnter(sender As Object, e As EventArgs) Handles mobBut.MouseEnter
        If b3done = 0 Then
            p9.BackgroundImage = mobBut.BackgroundImage
        End If
        If b3done = 0 Then
            mobBut.BackgroundImage = P2.BackgroundImage
        End If
    End Sub

    Private Sub mobBut_MouseLeave(sender As Object, e As EventArgs) Handles mobBut.MouseLeave
        If b3done = 0 Then
            mobBut.BackgroundImage = p9.BackgroundImage
        End If

    End Sub

    ''' <summary>
    ''' Passes off = 1, so a failed launch asks the user whether to download the installer instead
    ''' of showing the generic error.
    ''' </summary>
    Private Sub officeBut_Click(sender As Object, e As EventArgs) Handles officeBut.Click

        b4done = 1
        Me.Cursor = Cursors.WaitCursor
        Call loadprogramNoDir(CurDir() + "\openoffice\setup.exe", 1)
        Application.DoEvents()
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub officeBut_MouseEnter(sender As Object, e As EventArgs) Handles officeBut.MouseEnter

        If b4done = 0 Then
            p9.BackgroundImage = officeBut.BackgroundImage
        End If
        If b4done = 0 Then
            officeBut.BackgroundImage = p1.BackgroundImage
        End If

    End Sub

    Private Sub officeBut_MouseDown(sender As Object, e As MouseEventArgs) Handles officeBut.MouseDown
        If b4done = 0 Then
            officeBut.BackgroundImage = p3.BackgroundImage
        End If

    End Sub

    Private Sub officeBut_MouseLeave(sender As Object, e As EventArgs) Handles officeBut.MouseLeave

        If b4done = 0 Then
            officeBut.BackgroundImage = p9.BackgroundImage
        End If
    End Sub

    Private Sub adobeBut_Click(sender As Object, e As EventArgs) Handles adobeBut.Click
        b9done = 1
        Me.Cursor = Cursors.WaitCursor
        ' The call uses the default off = 0, so a failure only shows the generic message.
        Call loadprogramNoDir(CurDir() + "\adobex\setup.exe")
        Application.DoEvents()
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub adobeBut_MouseEnter(sender As Object, e As EventArgs) Handles adobeBut.MouseEnter
        If b9done = 0 Then
            p9.BackgroundImage = adobeBut.BackgroundImage
        End If
        If b9done = 0 Then
            adobeBut.BackgroundImage = p4.BackgroundImage
        End If
    End Sub


    Private Sub adobeBut_MouseDown(sender As Object, e As MouseEventArgs) Handles adobeBut.MouseDown
        If b9done = 0 Then
            adobeBut.BackgroundImage = p3.BackgroundImage
        End If
    End Sub


    Private Sub adobeBut_MouseLeave(sender As Object, e As EventArgs) Handles adobeBut.MouseLeave
        If b9done = 0 Then
            adobeBut.BackgroundImage = p9.BackgroundImage
        End If
    End Sub


    Private Sub toolsBut_MouseEnter(sender As Object, e As EventArgs) Handles toolsBut.MouseEnter
        If b5done = 0 Then
            p9.BackgroundImage = toolsBut.BackgroundImage
        End If
        If b5done = 0 Then
            toolsBut.BackgroundImage = p5.BackgroundImage
        End If
    End Sub


    Private Sub toolsBut_MouseLeave(sender As Object, e As EventArgs) Handles toolsBut.MouseLeave
        If b5done = 0 Then
            toolsBut.BackgroundImage = p9.BackgroundImage
        End If
    End Sub


    Private Sub toolsBut_Click(sender As Object, e As EventArgs) Handles toolsBut.Click
        Me.Cursor = Cursors.WaitCursor


        ' Passes the current directory path itself, with a trailing backslash, as the launch
        ' target.
        Call loadprogramNoDir(CurDir() + "\")


        Application.DoEvents()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub toolsBut_MouseDown(sender As Object, e As MouseEventArgs) Handles toolsBut.MouseDown
        If b5done = 0 Then
            toolsBut.BackgroundImage = p3.BackgroundImage
        End If
    End Sub

    Private Sub bwhomeBut_Click(sender As Object, e As EventArgs) Handles bwhomeBut.Click

        Me.Cursor = Cursors.WaitCursor

        ' Hands a web address rather than a file path to loadprogramNoDir, which passes it
        ' unchanged to Process.Start.
        Call loadprogramNoDir("Http://www.garronex.com.au/index.html")

        Application.DoEvents()
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub bwhomeBut_MouseEnter(sender As Object, e As EventArgs) Handles bwhomeBut.MouseEnter
        If b6done = 0 Then
            p9.BackgroundImage = bwhomeBut.BackgroundImage
        End If
        If b6done = 0 Then
            bwhomeBut.BackgroundImage = p6.BackgroundImage
        End If
    End Sub


    Private Sub bwhomeBut_MouseLeave(sender As Object, e As EventArgs) Handles bwhomeBut.MouseLeave
        If b6done = 0 Then
            bwhomeBut.BackgroundImage = p9.BackgroundImage
        End If
    End Sub


    Private Sub bwhomeBut_MouseDown(sender As Object, e As MouseEventArgs) Handles bwhomeBut.MouseDown
        If b6done = 0 Then
            bwhomeBut.BackgroundImage = p3.BackgroundImage
        End If
    End Sub

    Private Sub upWebButn_Click(sender As Object, e As EventArgs) Handles upWebButn.Click

        Me.Cursor = Cursors.WaitCursor

        Call loadprogramNoDir("Http://www.garronex.com.au/update.html")
        Application.DoEvents()
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub upWebButn_MouseDown(sender As Object, e As MouseEventArgs) Handles upWebButn.MouseDown
        If b7done = 0 Then
            upWebButn.BackgroundImage = p3.BackgroundImage
        End If
    End Sub

    Private Sub upWebButn_MouseEnter(sender As Object, e As EventArgs) Handles upWebButn.MouseEnter
        If b7done = 0 Then
            p9.BackgroundImage = upWebButn.BackgroundImage
        End If
        If b7done = 0 Then
            upWebButn.BackgroundImage = p7.BackgroundImage
        End If
    End Sub
    Private Sub upWebButn_MouseLeave(sender As Object, e As EventArgs) Handles upWebButn.MouseLeave
        If b7done = 0 Then
            upWebButn.BackgroundImage = p9.BackgroundImage
        End If
    End Sub

    Private Sub tvBut_Click(sender As Object, e As EventArgs) Handles tvBut.Click

        Me.Cursor = Cursors.WaitCursor
        ' The executable is looked up under the bw subfolder of the current directory.
        Call loadprogramNoDir(CurDir() + "\bw\TeamViewer-YOUR_CUSTOM_ID.exe")
        Application.DoEvents()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub tvBut_MouseDown(sender As Object, e As MouseEventArgs) Handles tvBut.MouseDown
        If b8done = 0 Then
            tvBut.BackgroundImage = p3.BackgroundImage
        End If
    End Sub

    Private Sub tvBut_MouseEnter(sender As Object, e As EventArgs) Handles tvBut.MouseEnter

        If b8done = 0 Then
            p9.BackgroundImage = tvBut.BackgroundImage
        End If
        If b8done = 0 Then
            tvBut.BackgroundImage = p8.BackgroundImage
        End If
    End Sub

    Private Sub tvBut_MouseLeave(sender As Object, e As EventArgs) Handles tvBut.MouseLeave

        If (b8done = 0) Then
            tvBut.BackgroundImage = p9.BackgroundImage
        End If

    End Sub


    Private Sub helpBut_Click(sender As Object, e As EventArgs) Handles helpBut.Click
        Me.Cursor = Cursors.WaitCursor
        ' Only the file name is given; loadhelp adds the help folder path.
        Call loadhelp("cdsetup.htm")
        Application.DoEvents()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Opens a file from the bw\help folder under the current directory, in a maximized window. Any
    ''' failure ends in a single message box.
    ''' </summary>
    Public Sub loadhelp(ByVal helpfile As String)
        ' Assigned before On Error so the handler can report this path.
        launchTarget = CurDir() + "\bw\help\" + helpfile
        On Error GoTo hand
        Dim myProcess As New System.Diagnostics.Process()

        ' If the executable is not an internal command, 
        ' add the full path for the program. This is only needed when
        ' when not launching a .bat, .cmd, or .exe file.
        myProcess.StartInfo.FileName = launchTarget

        ' Launch the help file with maximized window style.
        myProcess.StartInfo.WindowStyle = ProcessWindowStyle.Maximized
        myProcess.Start()
        ' Dispose frees only this Process object; the launched program keeps running.
        myProcess.Dispose()
        Exit Sub
hand:
        ' Keeps an error raised by the message box itself from escaping this handler.
        On Error Resume Next
        MsgBox("HELP FILES COULD NOT LOAD " + launchTarget)
    End Sub
    ''' <summary>
    ''' Launches a program by file name, relative to the current directory. It otherwise works like
    ''' loadprogramNoDir with off left at 0.
    ''' </summary>
    Public Sub loadprogram(ByVal program As String)
        launchTarget = CurDir() + "\" + program
        On Error GoTo hand
        Dim myProcess As New System.Diagnostics.Process()

        ' If the executable is not an internal command, 
        ' add the full path for the program. This is only needed when
        ' when not launching a .bat, .cmd, or .exe file.
        myProcess.StartInfo.FileName = launchTarget

        ' Launch the program with normal window style.
        myProcess.StartInfo.WindowStyle = ProcessWindowStyle.Normal
        myProcess.Start()
        myProcess.Dispose()
        Exit Sub
hand:
        On Error Resume Next
        MsgBox("PROGRAM FILE COULD NOT LOAD " + launchTarget)
    End Sub


    ''' <summary>
    ''' Launches program exactly as given, which may be a full path or a web address. If the launch
    ''' fails and off is 1, the user is offered a download; otherwise the generic message is shown.
    ''' </summary>
    Public Sub loadprogramNoDir(ByVal program As String, Optional ByVal off As Integer = 0)

        launchTarget = program
        On Error GoTo hand
        Dim myProcess As New System.Diagnostics.Process()

        ' If the executable is not an internal command, 
        ' add the full path for the program. This is only needed when
        ' when not launching a .bat, .cmd, or .exe file.
        myProcess.StartInfo.FileName = launchTarget

        ' Launch the program with normal window style.
        myProcess.StartInfo.WindowStyle = ProcessWindowStyle.Normal
        myProcess.Start()
        myProcess.Dispose()
        Exit Sub
hand:
        On Error Resume Next
        ' The download prompt appears only for callers that pass off = 1; every other value shows
        ' the generic message.
        If off = 1 Then
            If MsgBox("Open Office was not found do you wish to down load it from the MILELOR web site? ", vbQuestion + vbOKCancel + vbMsgBoxSetForeground) = vbOK Then
                ' OK jumps to downfile, and Cancel returns without launching anything.
                GoTo downfile
            Else
                Exit Sub
            End If

        Else
            MsgBox("PROGRAM FILE COULD NOT LOAD " + launchTarget)
            Exit Sub
        End If
        Exit Sub
' The recursive call uses the default off = 0. If the download address also fails, the user gets
' the generic message instead of another prompt, so this cannot loop.
downfile:
        Call loadprogramNoDir("http://www.garronex.com.au/download/OpenOffice.exe")

    End Sub

    ''' <summary>
    ''' Application.Exit asks all forms to close. The End statement that follows then stops the
    ''' process at once.
    ''' </summary>
    Private Sub endprobut_Click(sender As Object, e As EventArgs) Handles endprobut.Click
        Application.Exit()
        End
    End Sub

End Class
