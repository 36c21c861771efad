''' <summary>
''' Builds the main window the way the program starts, by invoking the application's non-public
''' OnCreateMainForm through reflection. It then checks that the resulting MainForm is the same
''' default Form1 the tests use, and that its menus, tabs, 16 by 16 icon and group box captions are
''' as shown.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartOpensTheMainWindowWithItsMenusTabsAndIcon()
        Dim application As Object = Global.DalveLin.My.MyProject.Application
        Dim hidden As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        application.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(application, Nothing)
        Dim window As Form1 = application.GetType().GetProperty("MainForm", hidden).GetValue(application)

        Assert.Same(MainForm, window)
        Assert.Equal({"File", "Monitor", "Select Product", "About"}, window.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(item) item.Text))
        Assert.Equal({"Ignition Parameters", "PV Parameters"}, window.TabControl1.TabPages.Cast(Of TabPage).Select(Function(page) page.Text))
        Assert.Equal(New Size(16, 16), window.Icon.Size)
        Assert.Equal({"Selected Product", "Programmer", "Product Connected", "Product Software ver."}, {window.GroupBox10, window.GroupBox2, window.GroupBox3, window.GroupBox4}.Select(Function(box) box.Text))
    End Sub
End Class
