''' <summary>
''' Device commands, the update check and the updater, against the device stand-in.
''' </summary>
<Collection("forms")>
Public Class CommandTests

    <Fact>
    Public Sub AnOutputTestShowsInTheLiveData()
        Dim form = Connect()
        ' The output starts at 0. Clicking the test button makes the device report output 1 in its
        ' live frames, which set do1.
        Assert.Equal(0, Field(form, "do1"))
        Click(form.DO1test)
        Assert.True(WaitFor(Function() Field(form, "do1") = 1, 3000))
        Disconnect(form)
    End Sub

    <Fact>
    Public Sub ClearCodesEmptiesTheDevicesCodes()
        Dim form = Connect()
        ' After connecting, the device reports two codes. Clearing them must bring the label's
        ' count to 0 within 3 s.
        Assert.True(WaitFor(Function() form.LabelCodes.Text = "Codes Found = 2", 3000))
        Click(form.ButtonClearCodes)
        Assert.True(WaitFor(Function() form.LabelCodes.Text = "Codes Found = 0", 3000))
        Disconnect(form)
    End Sub

    <Fact>
    Public Sub SaveMakesTheChangesPermanent()
        Dim form = Connect()
        Dim since = Mark()
        ' Save sends the device its make-permanent command, which the device log records.
        Click(form.btnSave)
        Assert.True(Logged("make-permanent received", since))
        Disconnect(form)
    End Sub

    <Fact>
    Public Sub TheUpdateCheckShowsANewerVersionAndFailsQuietly()
        Dim form = Forms.Main()
        form.Show()
        ' The feed is a temporary file whose AbsoluteUri is a file: URI. Its first line, 9.50, is
        ' a newer version, so the update icon shows. Its second line, 3.10, is read into
        ' supportedconnversion.
        Dim feed = IO.Path.GetTempFileName()
        IO.File.WriteAllText(feed, "9.50" & vbLf & "3.10" & vbLf)
        TelroNia.My.Settings.UpdateFeedUrl = New Uri(feed).AbsoluteUri
        Invoke(form, "CheckForUpdates")
        Assert.True(form.UpdateIcon.Visible)
        Assert.Equal(3.1, form.supportedconnversion)

        ' A feed that cannot be read leaves a message in the status box instead of an exception
        ' escaping CheckForUpdates.
        TelroNia.My.Settings.UpdateFeedUrl = New Uri(feed & ".none").AbsoluteUri
        Invoke(form, "CheckForUpdates")
        Assert.Contains("Update check failed", form.RTBStatus.Text)
    End Sub

    <Fact>
    Public Sub TheUpdaterPutsTheDeviceInItsBootloaderAndStartsTheTool()
        Dim form = Connect()
        Dim since = Mark()
        ' The log's current length, or 0 when it does not exist yet, marks where new text starts.
        ' Only what the started tool writes is read below.
        Dim started = If(IO.File.Exists(Environment.GetEnvironmentVariable("BOOTLOADER_LOG")), IO.File.ReadAllText(Environment.GetEnvironmentVariable("BOOTLOADER_LOG")).Length, 0)
        Dim window = TelroNia.My.MyProject.Forms.updater
        window.Show()
        Invoke(window, "Button4_Click", window.Button4, EventArgs.Empty)
        Assert.True(Logged("bootloader requested", since))
        Assert.True(WaitFor(Function() IO.File.Exists(Environment.GetEnvironmentVariable("BOOTLOADER_LOG")) AndAlso IO.File.ReadAllText(Environment.GetEnvironmentVariable("BOOTLOADER_LOG")).Length > started, 10000))
        Dim line = IO.File.ReadAllText(Environment.GetEnvironmentVariable("BOOTLOADER_LOG")).Substring(started)
        ' The tool's log line holds "(pid N)", and that process is killed so it does not outlive
        ' the test. The updater has also disposed the main window.
        Process.GetProcessById(CInt(line.Split({"(pid "}, StringSplitOptions.None)(1).Split(")"c)(0))).Kill()
        Assert.True(form.IsDisposed)
    End Sub

End Class
