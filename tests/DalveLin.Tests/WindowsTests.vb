''' <summary>
''' Checks the About window and the two power-valve test windows through their default instances.
''' Each PV test opens from a Form1 button and reads the test byte at live-data address 8 with the
''' same calls the windows use. The byte must be 01 while the window is open and 00 after Exit, and
''' the position label must match the value set on the PV tab.
''' </summary>
Public Class WindowsTests
    <Fact>
    Public Sub AboutShowsTheNameAndVersionAndCloses()
        Dim about As FormAbout = Global.DalveLin.My.MyProject.Forms.FormAbout
        Raise(MainForm, "AboutToolStripMenuItem_Click")

        Assert.Equal("DalveLin " & GetType(Form1).Assembly.GetName().Version.ToString(), about.LabelAbout.Text)

        about.Button_OK.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

    ''' <summary>The power-valve test byte in the unit's live data.</summary>
    Private Function PvTestOnUnit() As String
        AVR_SetAddress(8)
        Return Avr_ReadData()
    End Function

    <Theory>
    <InlineData("ButtonTestPvClose_Click_1")>
    <InlineData("ButtonTestPvOpen_Click_1")>
    Public Sub PvTestDrivesTheValveToThePositionUntilExit(ByVal button As String)
        Plug(102, Nothing)
        MainForm.PvClosePosition.Value = 345
        MainForm.PvOpenPosition.Value = 678
        Raise(MainForm, button)
        ' The window just opened is the last entry in OpenForms.
        Dim window As Form = Application.OpenForms.Cast(Of Form).Last()

        Assert.Equal(If(TypeOf window Is FormPvOpen, "678", "345"), window.Controls("LabelPosition").Text)
        Assert.Equal("01", PvTestOnUnit())

        CType(window.Controls("Button_Exit"), Button).PerformClick()

        Assert.True(window.IsDisposed)
        Assert.Equal("00", PvTestOnUnit())
        Assert.True(MainForm.Enabled)
    End Sub

    <Fact>
    Public Sub PvTestShowsAnErrorWhenTheUnitDoesNotAnswer()
        ' With this SILENT setting, loading the window makes the position label show error.
        Plug(102, Nothing, "FTSTUB_SILENT=D")
        Dim window As FormPvOpen = Global.DalveLin.My.MyProject.Forms.FormPvOpen

        window.Show()

        Assert.Equal("error", window.LabelPosition.Text)
        window.Button_Exit.PerformClick()
    End Sub
End Class
