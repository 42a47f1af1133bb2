' Maps are saved and loaded on the shared main window, offline and then after connecting. A save
' writes the map to a 23-line file and makes LocalData2 match it. An open fills the sixteen pages
' from the file, and closing the file returns to the connection page. A missing, empty or
' malformed file throws before LoadedFile or FileData change. An uploaded map reaches the device
' as settings writes, and a recorded data log opens into the chart.
Imports System.IO

''' <summary>
''' Map files and the data log, through the connection page's buttons and the methods they call.
''' </summary>
<Collection("forms")>
Public Class MapAndLogTests

    <Fact>
    Public Sub ASavedMapOpensOfflineAndCloses()
        Dim form = Forms.Main()
        form.Show()
        Dim local = CType(Field(form, "LocalData"), Integer(,))
        Dim path = IO.Path.GetTempFileName()
        ' Saving copies LocalData into LocalData2, so the 77 shows up there as an unchanged map.
        local(92, 3) = 77
        form.SaveMap(path)
        Assert.Equal(23, File.ReadAllLines(path).Length)
        Assert.Equal(77, CType(Field(form, "LocalData2"), Integer(,))(92, 3))

        ' The cell is set to 1 before opening, so the 77 shown can only come from the file.
        local(92, 3) = 1
        form.OpenMap(path)
        Assert.True(Field(form, "LoadedFile"))
        Assert.Equal(16, form.TabControl1.TabPages.Count)
        Assert.Equal("77", form.TBShiftMapE3.Text)

        Pump(400)
        form.TabControl1.SelectedTab = form.TabPageConn
        form.BtnCloseMapFile.PerformClick()
        Assert.False(Field(form, "LoadedFile"))
        Assert.Equal(1, form.TabControl1.TabPages.Count)
    End Sub

    <Fact>
    Public Sub AMissingEmptyOrMalformedMapFileChangesNothing()
        Dim form = Forms.Main()
        Dim empty = Path.GetTempFileName()
        Dim malformed = Path.GetTempFileName()
        ' The header has the shape of a saved map's first line, with version, device and firmware.
        ' Each of the 22 rows that follow ends in "x", which is not a number.
        File.WriteAllLines(malformed, {"1.00,4,2.15"}.Concat(Enumerable.Repeat(String.Join(",", Enumerable.Repeat("1", 29)) & ",x", 22)))
        Dim fileData = CType(Field(form, "FileData"), Integer(,))
        ' The 9 is a marker: a failed open must leave FileData untouched.
        fileData(95, 0) = 9

        Assert.Throws(Of FileNotFoundException)(Sub() form.OpenMap(empty & ".none"))
        Assert.Throws(Of InvalidDataException)(Sub() form.OpenMap(empty))
        Assert.Throws(Of InvalidDataException)(Sub() form.OpenMap(malformed))
        Assert.False(Field(form, "LoadedFile"))
        Assert.Equal(9, fileData(95, 0))
    End Sub

    <Fact>
    Public Sub UploadSendsTheLoadedMapToTheDevice()
        Dim form = Connect()
        Dim path = IO.Path.GetTempFileName()
        CType(Field(form, "LocalData"), Integer(,))(93, 2) = 47
        form.SaveMap(path)
        form.OpenMap(path)
        ' The labels are filled from the file's header. Its firmware 2.15 comes from what the
        ' connected device reported when the map was saved.
        Assert.Equal("File Version = " & form.version.ToString("n"), form.LabelFileVersion.Text)
        Assert.Equal("File Device Type = SMART 150 TCM", form.LabelFileDevice.Text)
        Assert.Equal("File Firmware Version = 2.15", form.LabelFileFirmwareVersion.Text)
        form.TabControl1.SelectedTab = form.TabPageConn
        Pump(400)
        Dim since = Mark()
        ' Upload writes the map cell by cell. The 47 arrives in row 93 column 2, and a write to
        ' row 111 column 29 shows that the later rows are sent too.
        form.BtnUploadMap.PerformClick()
        Assert.True(Logged("settings write: row 93, column 2, value 47 (", since))
        Assert.True(Logged("settings write: row 111, column 29,", since))
        ' Closing the file sets the file labels back to N/A.
        form.BtnCloseMapFile.PerformClick()
        Assert.Equal("File Version = N/A", form.LabelFileVersion.Text)
        Disconnect(form)
    End Sub

    <Fact>
    Public Sub ADataLogRecordsLiveFramesAndOpensIntoTheChart()
        Dim form = Connect()
        Dim path = IO.Path.GetTempFileName()
        ' 1.5 s of logging gives a CSV header and several frame lines. The timer label then reads
        ' 00:01.
        form.StartLog(path)
        Pump(1500)
        form.BtnStopLogging.PerformClick()
        Dim lines = File.ReadAllLines(path)
        Assert.Equal("Time,RPM,MPH,TPS,AI2,Gear", lines(0))
        Assert.True(lines.Length > 3)
        Assert.Equal("00:01", form.DatalogTMR.Text)
        Disconnect(form)

        form.OpenLog(path)
        ' Opening the log gives one chart point per data line, the header excepted, and switches
        ' to the log page.
        Assert.Equal(lines.Length - 1, form.Chart1.Series("RPM").Points.Count)
        Assert.Same(form.TabPageLog, form.TabControl1.SelectedTab)
    End Sub

End Class
