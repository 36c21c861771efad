Imports System.IO

Public Class SettingsTextTests
    ''' <summary>
    ''' Each call gives a fresh path in the temp folder with the .zee extension, so tests never
    ''' share a file. The file itself is not created here.
    ''' </summary>
    Private Function NewZeeFile() As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".zee")
    End Function

    ''' <summary>No unit is attached; model is picked in the Select Product menu.</summary>
    Private Sub SelectProduct(ByVal model As String)
        ' The extra setting comes after Plug's defaults, so it overrides FTSTUB_UNIT=1. The
        ' adapter is then present without a unit, and the product comes only from the menu choice
        ' below.
        Plug(102, Nothing, "FTSTUB_UNIT=0")
        ' Any model other than PCDI-10 picks the PCDI-10V menu item.
        Raise(MainForm, If(model = "PCDI-10", "PCDI10ToolStripMenuItem_Click", "PCDI10VToolStripMenuItem_Click"))
    End Sub

    Private Function SaveAs(ByVal file As String) As String
        ' Answer types the path into the save dialog and confirms it. It returns the text of any
        ' message box, so Nothing means the save showed no message.
        Return Answer(Sub() Raise(MainForm, "SaveToolStripMenuItem1_Click"), file)
    End Function

    Private Function Open(ByVal file As String) As String
        ' The open dialog is answered the same way, and Nothing again means Open raised no
        ' message.
        Return Answer(Sub() Raise(MainForm, "OpenToolStripMenuItem_Click"), file)
    End Function

    ''' <summary>
    ''' lastKey is the highest key written for the model. For PCDI-10 it is &amp;H12, giving 19
    ''' lines with keys 00 to 12. For PCDI-10V it is &amp;H22.
    ''' </summary>
    <Theory>
    <InlineData("PCDI-10", &H12)>
    <InlineData("PCDI-10V", &H22)>
    Public Sub SaveAsWritesEveryKeyOfTheModelWithTheShownValues(ByVal model As String, ByVal lastKey As Integer)
        SelectProduct(model)
        MainForm.StaticAngle.Value = 12.5D
        Dim file As String = NewZeeFile()

        Assert.Null(SaveAs(file))

        ' Removing empty entries drops the blank piece left after the final line break.
        Dim lines As String() = IO.File.ReadAllText(file).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        ' Each line starts with its key as two lowercase hex digits and a colon. Comparing the
        ' whole sequence checks the order and that no key is missing or repeated.
        Assert.Equal(Enumerable.Range(0, lastKey + 1).Select(Function(key) key.ToString("x2") & ":"), lines.Select(Function(line) line.Substring(0, 3)))
        ' A line is the key, a space, the values, then a name in angle brackets. Key 01 holds the
        ' model and key 05 the static angle.
        Assert.Contains("01: " & model & " <device ver>", lines)
        Assert.Contains("05: 12.5 <static angle>", lines)
    End Sub

    <Fact>
    Public Sub SaveAsWithNoProductSaysSoAndWritesNothing()
        Plug(102, Nothing, "FTSTUB_ADAPTER=0")
        Plug(102, Nothing, "FTSTUB_UNIT=0")
        Dim file As String = NewZeeFile()

        ' The message comes back through Answer. NewZeeFile never creates the path, so its absence
        ' shows that nothing was written.
        Assert.Equal("Product not selected!", SaveAs(file))
        Assert.False(IO.File.Exists(file))
    End Sub

    <Theory>
    <InlineData("PCDI-10", "PCDI-10V")>
    <InlineData("PCDI-10V", "PCDI-10")>
    Public Sub OpenSelectsTheFilesModelAndShowsItsValues(ByVal model As String, ByVal other As String)
        ' The values are saved under one model, then changed and the other model is selected. The
        ' checks after Open can only pass if the values come from the file.
        SelectProduct(model)
        MainForm.StaticAngle.Value = 12.5D
        MainForm.IgnRpmPoint3Map2.Value = 4200
        MainForm.IgnMapSwitch.Checked = True
        MainForm.PvClosePosition.Value = 321
        Dim file As String = NewZeeFile()
        SaveAs(file)
        SelectProduct(other)
        MainForm.StaticAngle.Value = 30
        MainForm.IgnRpmPoint3Map2.Value = 3000
        MainForm.IgnMapSwitch.Checked = False
        MainForm.PvClosePosition.Value = 100

        Assert.Null(Open(file))

        Assert.Equal(model, MainForm.LabelProductSelected.Text)
        ' Open selects the file's model, and the PV tab is enabled only for PCDI-10V.
        Assert.Equal(model = "PCDI-10V", MainForm.TabPvParameters.Enabled)
        Assert.Equal(12.5D, MainForm.StaticAngle.Value)
        Assert.Equal(4200D, MainForm.IgnRpmPoint3Map2.Value)
        Assert.True(MainForm.IgnMapSwitch.Checked)
        ' PV close is key 14, beyond PCDI-10's last key 12. A PCDI-10 file therefore leaves the
        ' 100 set before opening, while a PCDI-10V file restores 321.
        Assert.Equal(If(model = "PCDI-10V", 321D, 100D), MainForm.PvClosePosition.Value)
    End Sub

    <Fact>
    Public Sub OpenOfAnotherModelIsRefused()
        SelectProduct("PCDI-10V")
        Dim file As String = NewZeeFile()
        SaveAs(file)
        ' Changing the model name under key 01 makes the file's model one that Open does not
        ' accept.
        IO.File.WriteAllText(file, IO.File.ReadAllText(file).Replace("01: PCDI-10V", "01: VCDI-10"))

        Assert.Equal("Incompatible data!", Open(file))
        ' After the refusal the product label is empty.
        Assert.Equal("", MainForm.LabelProductSelected.Text)
    End Sub

    <Fact>
    Public Sub OpenOfAFileWithAKeyRemovedFillsTheRestThenSaysDataError()
        SelectProduct("PCDI-10V")
        MainForm.StaticAngle.Value = 12.5D
        MainForm.PvOpenPosition.Value = 654
        Dim file As String = NewZeeFile()
        SaveAs(file)
        ' Only the line for key 06 is dropped. The checks below show that keys before and after
        ' the gap are still read before the error is reported.
        IO.File.WriteAllLines(file, IO.File.ReadAllLines(file).Where(Function(line) Not line.StartsWith("06:")))
        MainForm.StaticAngle.Value = 30
        MainForm.PvOpenPosition.Value = 100

        Assert.Equal("Data error!", Open(file))
        Assert.Equal(12.5D, MainForm.StaticAngle.Value)
        Assert.Equal(654D, MainForm.PvOpenPosition.Value)
    End Sub

    ''' <summary>A PCDI-10V file as Save As writes it, with lines in place of those of the same key.</summary>
    Private Function ZeeFileWith(ParamArray lines As String()) As String
        SelectProduct("PCDI-10V")
        Dim file As String = NewZeeFile()
        SaveAs(file)
        ' Lines are matched on their first three characters, the key and colon. A saved line with
        ' no replacement is kept, because FirstOrDefault gives Nothing and If then falls back to
        ' the saved line.
        IO.File.WriteAllLines(file, IO.File.ReadAllLines(file).Select(Function(line) If(lines.FirstOrDefault(Function(given) given.Substring(0, 3) = line.Substring(0, 3)), line)))
        Return file
    End Function

    <Fact>
    Public Sub OpenOfASecondFileReplacesTheFirstForSaveAs()
        ' The two files differ in static angle, map 1 rpm points, point counts and PV close, so
        ' any value left over from the first file would show in the comparison.
        Dim first As String = ZeeFileWith("05: 21.5 <static angle>", "0c: 600 1600 2600 3600 4600 5600 6600 7600 8600 9600 <ign rev #1>", "0e: 6 10 <nr ign points>", "14: 333 <pv close>")
        Dim second As String = ZeeFileWith("05: 25.5 <static angle>", "0c: 700 1700 2700 3700 4700 5700 6700 7700 8700 9700 <ign rev #1>", "0e: 8 5 <nr ign points>", "14: 444 <pv close>")
        Open(first)
        Assert.Null(Open(second))
        Dim saved As String = NewZeeFile()

        SaveAs(saved)

        ' Saving right after the second Open must reproduce the second file line for line.
        Assert.Equal(IO.File.ReadAllLines(second), IO.File.ReadAllLines(saved))
    End Sub

    <Fact>
    Public Sub PlusAndMinusMoveEveryPointOfTheirMap()
        ' Map 1 angles end in .1 (the last is 19.3) and map 2 angles end in .5, so a step shows in
        ' every point.
        Open(ZeeFileWith("0a: 10.1 11.1 12.1 13.1 14.1 15.1 16.1 17.1 18.1 19.3 <ign angle #1>", "0b: 20.5 21.5 22.5 23.5 24.5 25.5 26.5 27.5 28.5 29.5 <ign angle #2>"))
        ' Three plus clicks on map 1 add 0.3 to each point: 10.1 becomes 10.4 and 19.3 becomes
        ' 19.6.
        For click As Integer = 1 To 3
            Raise(MainForm, "ButtonPlusIgn1_Click")
        Next
        ' One minus click on map 2 takes 0.1 from each point, so 20.5 becomes 20.4.
        Raise(MainForm, "ButtonMinusIgn2_Click")
        Dim saved As String = NewZeeFile()

        SaveAs(saved)

        Dim lines As String() = IO.File.ReadAllLines(saved)
        Assert.Contains("0a: 10.4 11.4 12.4 13.4 14.4 15.4 16.4 17.4 18.4 19.6 <ign angle #1>", lines)
        Assert.Contains("0b: 20.4 21.4 22.4 23.4 24.4 25.4 26.4 27.4 28.4 29.4 <ign angle #2>", lines)
    End Sub

    <Fact>
    Public Sub NrOfPointsEnablesTheFieldsUpToThatPoint()
        Open(ZeeFileWith("0e: 6 10 <nr ign points>", "18: 8 8 8 8 8 <nr pv points>"))

        ' Typing new counts into the map 1 fields must update which point fields are enabled.
        MainForm.NrIgnPoints1.Text = "7"
        MainForm.NrPvPoints1.Text = "4"

        Dim form As Form1 = MainForm
        ' With 7 ignition points, rpm fields 5 to 7 are enabled and fields 8 to 10 are disabled.
        Assert.Equal({True, True, True, False, False, False}, {form.IgnRpmPoint5Map1, form.IgnRpmPoint6Map1, form.IgnRpmPoint7Map1, form.IgnRpmPoint8Map1, form.IgnRpmPoint9Map1, form.IgnRpmPoint10Map1}.Select(Function(field) field.Enabled))
        Assert.Equal({True, True, True, False, False, False}, {form.IgnAnglePoint5Map1, form.IgnAnglePoint6Map1, form.IgnAnglePoint7Map1, form.IgnAnglePoint8Map1, form.IgnAnglePoint9Map1, form.IgnAnglePoint10Map1}.Select(Function(field) field.Enabled))
        ' With 4 PV points, fields 3 and 4 are enabled and fields 5 to 8 are disabled.
        Assert.Equal({True, True, False, False, False, False}, {form.PvRpmPoint3Map1, form.PvRpmPoint4Map1, form.PvRpmPoint5Map1, form.PvRpmPoint6Map1, form.PvRpmPoint7Map1, form.PvRpmPoint8Map1}.Select(Function(field) field.Enabled))
        Assert.Equal({True, True, False, False, False, False}, {form.PvAnglePoint3Map1, form.PvAnglePoint4Map1, form.PvAnglePoint5Map1, form.PvAnglePoint6Map1, form.PvAnglePoint7Map1, form.PvAnglePoint8Map1}.Select(Function(field) field.Enabled))
    End Sub

    <Fact>
    Public Sub SelectProductSetsTheLabelAndThePvTab()
        SelectProduct("PCDI-10")
        Assert.Equal("PCDI-10", MainForm.LabelProductSelected.Text)
        Assert.False(MainForm.TabPvParameters.Enabled)

        ' Selecting PCDI-10V after PCDI-10 shows that the tab is turned back on, not just left as
        ' it was.
        SelectProduct("PCDI-10V")
        Assert.Equal("PCDI-10V", MainForm.LabelProductSelected.Text)
        Assert.True(MainForm.TabPvParameters.Enabled)
    End Sub

    <Fact>
    Public Sub ValuesAreFoundByKeyAndIndexAndAMissingKeyIsAnError()
        ' The keys are not in order (1a comes before 0a). Each line holds values separated by
        ' spaces, then a name in angle brackets.
        Dim text As String = "00: " & vbCrLf & "1a: 7 <b>" & vbCrLf & "0a: 1.5 22 -3 <a>" & vbCrLf
        ' dataError is cleared first, because the assertions below read it after the lookups.
        dataError = 0

        ' Index 2 of key 0a is the third value. The substring stops before the name that follows,
        ' so it is just -3.
        Dim position As UInt32 = GetDataPosition(text, "0a:", 2)
        Assert.Equal("-3", text.Substring(position, GetDataLength(text, position)))
        position = GetDataPosition(text, "1a:", 0)
        Assert.Equal("7", text.Substring(position, GetDataLength(text, position)))
        Assert.Equal(0, dataError)

        ' A missing key gives a position and length that select an empty string, and it sets
        ' dataError to 1.
        position = GetDataPosition(text, "05:", 0)
        Assert.Equal("", text.Substring(position, GetDataLength(text, position)))
        Assert.Equal(1, dataError)
    End Sub

    <Fact>
    Public Sub MemoryTextIsReadAsHexBytesLowByteFirst()
        ' The text is hex bytes. FF is 255. In 7D01 the first byte, 7D (125), is the low byte and
        ' 01 the high byte, giving 381. Read as signed, E7 is -25 and 19 is 25.
        Assert.Equal(255, ConvertStrToDec("FF"))
        Assert.Equal(256 + 125, Convert16StrToDec("7D01"))
        Assert.Equal(-25, ConvertStrToSignedDec("E7"))
        Assert.Equal(25, ConvertStrToSignedDec("19"))
    End Sub
End Class
