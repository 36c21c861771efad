''' <summary>Read, Program, Monitor and the connection, with the adapter and unit stand-in.</summary>
Public Class UnitTests
    ''' <summary>A unit memory file whose bytes from EEPROM address 9 on are dataArray(2) on.</summary>
    Private Function EepromWith(ParamArray bytes As Integer()) As String
        ' Arguments come in pairs of index and value, and index n lands at address 9 + n - 2. For
        ' example, the pair (2, 125) puts 125 at address 9. Unlisted bytes stay 0 in the 512-byte
        ' image.
        Dim memory(511) As Byte
        For i As Integer = 0 To bytes.Length - 1 Step 2
            memory(9 + bytes(i) - 2) = bytes(i + 1)
        Next
        Dim file As String = NewEeprom()
        IO.File.WriteAllBytes(file, memory)
        Return file
    End Function

    <Fact>
    Public Sub ConnectionShowsTheAdapterAndTheUnit()
        ' Without the adapter, the adapter box reads not connected.
        Plug(102, Nothing, "FTSTUB_ADAPTER=0")
        Assert.Equal("not connected", MainForm.TextBoxFTconnect.Text)

        ' With an adapter but no unit, the adapter shows connected and the unit does not, and
        ' Select Product stays usable.
        Plug(102, Nothing, "FTSTUB_UNIT=0")
        Assert.Equal("connected", MainForm.TextBoxFTconnect.Text)
        Assert.Equal("not connected", MainForm.TextBoxAVRconnect.Text)
        Assert.True(MainForm.SelectProductToolStripMenuItem.Enabled)

        ' Device code 102 is shown as PCDI-10V, with Read, Program and the PV tab enabled.
        Plug(102, Nothing, "FTSTUB_SOFTWARE=2.5")
        Assert.Equal("PCDI-10V", MainForm.TextBoxAVRconnect.Text)
        Assert.Equal("2.05", MainForm.TextBoxSoftwareVer.Text)
        Assert.True(MainForm.ButtonRead.Enabled And MainForm.ButtonProgram.Enabled And MainForm.TabPvParameters.Enabled)

        ' Code 101 is PCDI-10, which disables the PV tab. Code 250 shows not supported and
        ' disables Read.
        Plug(101, Nothing)
        Assert.Equal("PCDI-10", MainForm.TextBoxAVRconnect.Text)
        Assert.False(MainForm.TabPvParameters.Enabled)

        Plug(250, Nothing)
        Assert.Equal("not supported", MainForm.TextBoxAVRconnect.Text)
        Assert.False(MainForm.ButtonRead.Enabled)
    End Sub

    <Theory>
    <InlineData(101)>
    <InlineData(102)>
    Public Sub ReadShowsWhatTheUnitHolds(ByVal device As Integer)
        ' Static angle 12.5, rev limit 12000, map 1 point 1 at 15.0, 6 points, advance -2.5, PV close 300.
        Plug(device, EepromWith(2, 125, 4, 120, 28, 150, 99, 6, 104, 231, 105, 255, 107, 44, 108, 1))
        ' PV close is set to 100 first, so the last check shows whether Read replaced it. Only
        ' device 102 brings in the unit's 300.
        MainForm.PvClosePosition.Value = 100

        Raise(MainForm, "ButtonRead_Click")

        Assert.Equal("ok", MainForm.LabelRead.Text)
        Assert.Equal(12.5D, MainForm.StaticAngle.Value)
        Assert.Equal(12000D, MainForm.RevLimit.Value)
        Assert.Equal(15D, MainForm.IgnAnglePoint1Map1.Value)
        Assert.Equal(6D, MainForm.NrIgnPoints1.Value)
        Assert.Equal(-2.5D, MainForm.Advance.Value)
        Assert.Equal(If(device = 102, 300D, 100D), MainForm.PvClosePosition.Value)
    End Sub

    <Fact>
    Public Sub ReadSaysErrorWhenTheUnitDoesNotAnswer()
        ' With this SILENT setting the unit gives no answer during Read.
        Plug(102, NewEeprom(), "FTSTUB_SILENT=E")

        Raise(MainForm, "ButtonRead_Click")

        Assert.Equal("error", MainForm.LabelRead.Text)
    End Sub

    <Theory>
    <InlineData(101)>
    <InlineData(102)>
    Public Sub ProgramKeepsTheValuesForALaterRead(ByVal device As Integer)
        Dim eeprom As String = NewEeprom()
        ' The same memory file serves Program and the later Read, so values can only come back
        ' through that file.
        Plug(device, eeprom)
        MainForm.StaticAngle.Value = 12.5D
        MainForm.Advance.Value = -2.5D
        MainForm.IgnRpmPoint10Map2.Value = 15000
        MainForm.PvOpenPosition.Value = 777

        Raise(MainForm, "ButtonProgram_Click")
        Assert.Equal("ok", MainForm.LabelProgram.Text)

        MainForm.StaticAngle.Value = 30
        MainForm.Advance.Value = 0
        MainForm.IgnRpmPoint10Map2.Value = 1000
        MainForm.PvOpenPosition.Value = 100
        ' The fields are changed and the connection redone before reading, so the checks see only
        ' what the memory kept.
        Plug(device, eeprom)
        Raise(MainForm, "ButtonRead_Click")

        Assert.Equal(12.5D, MainForm.StaticAngle.Value)
        Assert.Equal(-2.5D, MainForm.Advance.Value)
        Assert.Equal(15000D, MainForm.IgnRpmPoint10Map2.Value)
        ' On device 101 the PV open field keeps the 100 set before the Read.
        Assert.Equal(If(device = 102, 777D, 100D), MainForm.PvOpenPosition.Value)
    End Sub

    <Theory>
    <InlineData("FTSTUB_SILENT=W")>
    <InlineData("FTSTUB_WORN=9")>
    Public Sub ProgramFailsWhenAWriteIsNotAnsweredOrNotKept(ByVal fault As String)
        Plug(102, NewEeprom(), fault)

        Raise(MainForm, "ButtonProgram_Click")

        Assert.Equal("error", MainForm.LabelProgram.Text)
        ' comErr is left at 1 after the failed program.
        Assert.Equal(1, comErr)
    End Sub

    <Theory>
    <InlineData(101)>
    <InlineData(102)>
    Public Sub MonitorShowsTheLiveValues(ByVal device As Integer)
        ' RPM 4500, angle 12.3, PV 55 %, maps 2 and 3, shift light on, rev limit, PV error 2.
        Plug(device, Nothing, "FTSTUB_LIVE=94117B003700020300000000010102")
        ' The default FormMonitor instance is taken first, so the window the menu opens is the one
        ' checked.
        Dim monitor As FormMonitor = Global.DalveLin.My.MyProject.Forms.FormMonitor
        Raise(MainForm, "ConnectToolStripMenuItem_Click")
        ' With the window's timer off, a poll runs only when Raise calls Timer1_Tick.
        monitor.Timer1.Enabled = False

        Raise(monitor, "Timer1_Tick")

        Assert.Equal({"4500", "12.3", "55", "#2", "#3", "ON", "REV LIMIT", "PV Error 2"},
                     {monitor.LabelRpm, monitor.LabelIgnAngle, monitor.LabelPvAngle, monitor.LabelIgnMap, monitor.LabelPvMap, monitor.LabelShiftLight, monitor.LabelRevLimit, monitor.LabelPvErr}.Select(Function(label) label.Text))
        ' The PV reading is visible only for device 102, and the main window stays disabled while
        ' the monitor is open.
        Assert.Equal(device = 102, monitor.LabelPvAngle.Visible)
        Assert.False(MainForm.Enabled)

        monitor.Button_Exit.PerformClick()

        Assert.True(monitor.IsDisposed)
        ' Exit closes the monitor and enables the main window again.
        Assert.True(MainForm.Enabled)
    End Sub

    <Fact>
    Public Sub MonitorClosesAfterThePollDuringWhichExitWasPressed()
        Dim log As String = IO.Path.GetTempFileName()
        Plug(102, Nothing, "FTSTUB_LOG=" & log)
        Dim monitor As FormMonitor = Global.DalveLin.My.MyProject.Forms.FormMonitor
        Raise(MainForm, "ConnectToolStripMenuItem_Click")
        ' A poll runs with the window's timer off; Exit then leaves the closing to it.
        monitor.Timer1.Enabled = False
        monitor.Button_Exit.PerformClick()

        ' The poll finds Exit pressed, closes the window, and re-enables Form1 and its timer.
        Raise(monitor, "Timer1_Tick")

        Assert.True(monitor.IsDisposed)
        Assert.True(MainForm.Enabled And MainForm.Timer1.Enabled)
        ' One poll sets the address three times.
        Assert.Equal(3, IO.File.ReadAllText(log).Count(Function(letter) letter = "A"c))
    End Sub

    <Fact>
    Public Sub MonitorGivesTheMainWindowBackWhenTheUnitStopsAnswering()
        ' With reads unanswered, one poll is enough for the monitor to close and hand back the
        ' main window with its timer running.
        Plug(102, Nothing, "FTSTUB_SILENT=R")
        Dim monitor As FormMonitor = Global.DalveLin.My.MyProject.Forms.FormMonitor
        Raise(MainForm, "ConnectToolStripMenuItem_Click")
        monitor.Timer1.Enabled = False

        Raise(monitor, "Timer1_Tick")

        Assert.True(monitor.IsDisposed)
        Assert.True(MainForm.Enabled And MainForm.Timer1.Enabled)
    End Sub
End Class
