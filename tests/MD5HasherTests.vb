Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Linq
Imports System.Reflection
Imports Microsoft.Win32

Public Class MD5HasherTests
    Implements IDisposable

    Private Const abcHash As String = "900150983cd24fb0d6963f7d28e17f72"
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Each test gets its own instance and so its own random temporary folder, which Dispose
    ''' deletes with its contents.
    ''' </summary>
    Private ReadOnly abcFile As String = Path.Combine(dir, "a b.txt")
    ''' <summary>
    ''' This is the same path WshSpecialFolders.Item builds for "SendTo", so the tests find the
    ''' shortcut the config form creates there.
    ''' </summary>
    Private ReadOnly shortcut As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Microsoft", "Windows", "SendTo", "Get Hash Code.lnk")

    Public Sub New()
        Directory.CreateDirectory(dir)
        File.WriteAllText(abcFile, "abc")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(dir, True)
    End Sub

    ' Shows frmMain as the program starts it, with these command-line arguments.
    Private Function StartMain(ParamArray args As String()) As MD5Hasher.frmMain
        ' Reflection writes the non-public InternalCommandLine property of the application object,
        ' so frmMain reads these arguments as its command line.
        GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .SetValue(MD5Hasher.My.MyProject.Application, New ReadOnlyCollection(Of String)(args))
        Dim form As New MD5Hasher.frmMain
        form.Show()
        ' Pumps the queued window messages so the work the form starts on showing is finished
        ' before the caller asserts.
        Application.DoEvents()
        Return form
    End Function

    <Fact>
    Public Sub HashesAFileWhosePathWasSplitAtItsSpaces()
        ' The path is passed as two arguments, "a" and "b.txt", and the form must join them with a
        ' space to reach abcFile.
        Dim form = StartMain(Path.Combine(dir, "a"), "b.txt")
        Assert.Equal("MD5 Hasher - Fabrikam Tools - V0.72", form.Text)
        Assert.Equal(abcFile, form.txtFilePath.Text)
        Assert.Equal(abcHash, form.txtMD5.Text)
        form.cmdClose.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub MissingOrLockedFileClosesTheProgram()
        Assert.True(StartMain(Path.Combine(dir, "none.txt")).IsDisposed)
        ' A locked file gives one "File In Use" box, which the timer closes.
        Dim boxes As New List(Of String)
        ' A modal box blocks this thread but still pumps messages, so this timer's ticks run
        ' meanwhile, recording and closing every open form other than frmMain.
        Dim timer As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler timer.Tick, Sub()
                                   For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) TypeOf f IsNot MD5Hasher.frmMain).ToList()
                                       boxes.Add(box.Text)
                                       box.Close()
                                   Next
                               End Sub
        ' Opening with FileShare.None locks abcFile, so the program's own attempt to read it
        ' fails.
        Using New FileStream(abcFile, FileMode.Open, FileAccess.Read, FileShare.None)
            Assert.True(StartMain(abcFile).IsDisposed)
        End Using
        ' The timer is stopped before the assertion, so only the box shown during the locked start
        ' is counted.
        timer.Dispose()
        Assert.Equal({"File In Use"}, boxes)
    End Sub

    <Fact>
    Public Sub ComparesTheCopiedHashWithTheClipboard()
        Dim form = StartMain(abcFile)
        form.cmdCopy.PerformClick()
        Assert.Equal(abcHash, Clipboard.GetText())
        ' Compare fills txtCompare from the clipboard that cmdCopy just set, so both match labels
        ' show.
        form.cmdCompareHash.PerformClick()
        Assert.Equal(abcHash, form.txtCompare.Text)
        Assert.True(form.lblMatch.Visible)
        Assert.True(form.lblClip.Visible)
        ' One pixel is compared as a quick check that the picture box holds the tick resource.
        Assert.Equal(MD5Hasher.My.Resources.tick.GetPixel(0, 0), CType(form.picMain.Image, Bitmap).GetPixel(0, 0))
        form.Close()
    End Sub

    <Fact>
    Public Sub TypedHashMatchesOnlyWhenEqual()
        ' The clipboard is given a non-hash first, so lblClip stays hidden when only typed text
        ' matches.
        Clipboard.SetText("not a hash")
        Dim form = StartMain(abcFile)
        ' Setting Text runs the form's change handling at once; the 31-character prefix must not
        ' count as a match.
        form.txtCompare.Text = abcHash.Substring(1)
        Assert.False(form.lblMatch.Visible)
        Assert.Equal(MD5Hasher.My.Resources.cross.GetPixel(0, 0), CType(form.picMain.Image, Bitmap).GetPixel(0, 0))
        form.txtCompare.Text = abcHash
        Assert.True(form.lblMatch.Visible)
        Assert.False(form.lblClip.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub RegistryEntryIsAddedAndRemoved()
        Dim settings As New MD5Hasher.config
        settings.Show()
        settings.cmdRegAdd.PerformClick()
        ' The key's default value is the menu text, and its command subkey runs the quoted
        ' executable with the quoted file argument.
        Using key = Registry.ClassesRoot.OpenSubKey("*\shell\DrataLor")
            Assert.Equal("Get MD5 Hash", key.GetValue(""))
            Assert.Equal("""" & Application.ExecutablePath & """ ""%1""", key.OpenSubKey("command").GetValue(""))
        End Using
        settings.cmdRegDel.PerformClick()
        Assert.Null(Registry.ClassesRoot.OpenSubKey("*\shell\DrataLor"))
        settings.Close()
    End Sub

    <Fact>
    Public Sub SendToShortcutIsAddedAndAnExistingOneKept()
        Dim settings As New MD5Hasher.config
        settings.Show()
        settings.cmdSendAdd.PerformClick()
        Dim text = File.ReadAllText(shortcut)
        ' The shortcut is deleted before the assertions, so a failing check leaves no file behind
        ' for the next test.
        File.Delete(shortcut)
        Assert.Contains(Application.StartupPath & "\MD5Hasher.exe", text)
        Assert.Contains("WorkingDirectory=" & Application.StartupPath, text)
        ' A file already at the shortcut path must survive a second add unchanged.
        File.WriteAllText(shortcut, "kept")
        settings.cmdSendAdd.PerformClick()
        text = File.ReadAllText(shortcut)
        File.Delete(shortcut)
        Assert.Equal("kept", text)
        settings.Close()
    End Sub

    <Fact>
    Public Sub SendToShortcutIsRemovedAndNoneIsNoError()
        Dim settings As New MD5Hasher.config
        settings.Show()
        settings.cmdSendAdd.PerformClick()
        settings.cmdSendDel.PerformClick()
        Assert.False(File.Exists(shortcut))
        ' A delete when no shortcut exists must not throw.
        settings.cmdSendDel.PerformClick()
        settings.Close()
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        Dim about As New MD5Hasher.frmAbout
        about.Show()
        Assert.Equal("Version 0.72", about.lblVersion.Text)
        about.cmdClose.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub
End Class
