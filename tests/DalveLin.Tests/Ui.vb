Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows as a user would: the default instance of Form1 (the one the
''' modules write to), its event handlers, the message boxes and file dialogs that they open, and
''' the adapter and unit stand-in in stubs/ through its settings.
''' </summary>
Module Ui
    ''' <summary>Form1's default instance, shown as at the program's start, which runs its Load.</summary>
    Public ReadOnly Property MainForm As Form1
        Get
            If Not Global.DalveLin.My.MyProject.Forms.Form1.Created Then Global.DalveLin.My.MyProject.Forms.Form1.Show()
            Return Global.DalveLin.My.MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>Runs a form's event handler, as a click or a timer tick does.</summary>
    Public Sub Raise(ByVal window As Form, ByVal handler As String)
        window.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(window, {Nothing, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs action. A file dialog that it opens gets path typed in and is confirmed; a message box
    ''' is closed with OK. Gives the message box's text, or Nothing when none showed.
    ''' </summary>
    Public Function Answer(ByVal action As Action, Optional ByVal path As String = Nothing) As String
        Dim message As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each window As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    Dim text As FieldInfo = window.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    Dim controls As List(Of Control) = AllControls(window)
                    If text IsNot Nothing Then
                        message = text.GetValue(window)
                        controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                    ElseIf window.Text.EndsWith("zee File") Then
                        controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = path
                        controls.OfType(Of Button).First(Function(b) b.Text = "Save" Or b.Text = "Open").PerformClick()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return message
    End Function

    Private Function AllControls(ByVal parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(AllControls(child))
        Next
        Return found
    End Function

    ''' <summary>
    ''' Sets the stand-in: adapter and unit present, the given device code and memory file, no
    ''' live data and every command answered; other settings can follow. Then drops any connection
    ''' and lets Form1's timer find the adapter and the unit again.
    ''' </summary>
    Public Sub Plug(ByVal device As Integer, ByVal eeprom As String, ParamArray settings As String())
        For Each setting As String In {"FTSTUB_ADAPTER=1", "FTSTUB_UNIT=1", "FTSTUB_DEVICE=" & device, "FTSTUB_EEPROM=" & eeprom, "FTSTUB_SOFTWARE=", "FTSTUB_LIVE=", "FTSTUB_SILENT=", "FTSTUB_WORN=", "FTSTUB_LOG="}.Concat(settings)
            Environment.SetEnvironmentVariable(setting.Split("="c)(0), setting.Split("="c)(1))
        Next
        FT_Close(ftHandle)
        ftConnectStatus = 0
        avrConnectStatus = 0
        MainForm.Timer1.Enabled = False
        Raise(MainForm, "Timer1_Tick")
    End Sub

    ''' <summary>A new, empty memory file for the unit.</summary>
    Public Function NewEeprom() As String
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.Delete(path)
        Return path
    End Function
End Module
