' Saves and loads product configuration data as .zee text files for the PCDI-10 and PCDI-10V
' products, and makes the form's NumericUpDown controls parse typed text on Mono. The Load handler
' walks the whole control tree once and hooks every NumericUpDown. Save and Open share the
' module-level strings avrDataString and strFilename, and both use AvrDeviceVerTxt and
' LabelProductSelected.Text to pick the product. Save fills avrDataString through a
' product-specific collector before writing it. Open reads the file into avrDataString, checks the
' product field found after the "01:" tag, enables the matching tabs and then hands the string to
' a product-specific display routine.
Option Strict Off
Option Explicit On
Imports System.Math
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.IO
Imports Microsoft.VisualBasic
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents IgnAnglePoint10Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnAnglePoint9Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnAnglePoint8Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnAnglePoint7Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnAnglePoint6Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents IgnAnglePoint5Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnAnglePoint4Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnAnglePoint3Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnAnglePoint2Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnAnglePoint1Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents ShiftKillTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents ShiftLight As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents IgnitionMap As System.Windows.Forms.NumericUpDown
    Friend WithEvents IgnMapSwitch As System.Windows.Forms.CheckBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Advance As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonProgram As System.Windows.Forms.Button
    Friend WithEvents LabelProgram As System.Windows.Forms.Label
    Friend WithEvents LabelRead As System.Windows.Forms.Label
    Friend WithEvents ButtonRead As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelProductSelected As System.Windows.Forms.Label
    Friend WithEvents ConnectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectProductToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PCDI10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PCDI10VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents ButtonMinusIgn2 As System.Windows.Forms.Button
    Friend WithEvents ButtonPlusIgn2 As System.Windows.Forms.Button
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents ButtonMinusIgn1 As System.Windows.Forms.Button
    Friend WithEvents ButtonPlusIgn1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonTestPvOpen As System.Windows.Forms.Button
    Friend WithEvents ButtonTestPvClose As System.Windows.Forms.Button
    Friend WithEvents PowerUpTest As System.Windows.Forms.CheckBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Deviation As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents PvOpenPosition As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents PvClosePosition As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents PvMap As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' For Mono's NumericUpDown: a change of its text that follows one that left the text as it was
    ''' is not marked as an edit, so it is never parsed into Value. Marking each change as an edit
    ''' makes every NumericUpDown of the window parse its text as on .NET, where this changes nothing.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' UserEdit is a non-public instance property of UpDownBase, so reflection is the only way
        ' to reach it; it is looked up once and shared by every handler added below.
        Dim userEdit As System.Reflection.PropertyInfo = GetType(UpDownBase).GetProperty("UserEdit", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)
        ' An explicit stack gives a depth-first walk of the whole tree, so controls nested inside
        ' group boxes, tab pages or other containers are reached as well as the form's direct
        ' children.
        Dim pending As New Stack(Of Control)(Controls.Cast(Of Control)())
        Do While pending.Count > 0
            Dim control As Control = pending.Pop()
            ' The lambda captures userEdit and sets it to True on every text change, so the next
            ' validation parses the text even when the previous change left the text unchanged.
            If TypeOf control Is NumericUpDown Then AddHandler control.TextChanged, Sub(edited, args) userEdit.SetValue(edited, True, Nothing)
            For Each child As Control In control.Controls
                pending.Push(child)
            Next
        Loop
    End Sub

    Private Sub SaveToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem1.Click
        Dim objWriter As StreamWriter
        ' The error shows only when both sources are empty. A product picked from the menu is
        ' enough even with no version text, and the reverse is also true.
        If AvrDeviceVerTxt = "" And LabelProductSelected.Text = "" Then
            MsgBox("Product not selected!", MsgBoxStyle.OkOnly, "Error!")
            Exit Sub
        Else
            ' AvrDeviceVerTxt takes precedence. The label decides only when AvrDeviceVerTxt is
            ' neither product name, for example when it is empty.
            If AvrDeviceVerTxt = "PCDI-10" Then
                CollectData_pcdi10()
            ElseIf AvrDeviceVerTxt = "PCDI-10V" Then
                CollectData_pcdi10v()
            Else
                If LabelProductSelected.Text = "PCDI-10" Then
                    CollectData_pcdi10()
                ElseIf LabelProductSelected.Text = "PCDI-10V" Then
                    CollectData_pcdi10v()
                Else
                End If
            End If
            ' Under VB string comparison Nothing equals "", so an empty string also gives "Nothing
            ' to save!". Any earlier non-empty content passes this check.
            If avrDataString = Nothing Then
                MsgBox("Nothing to save!", MsgBoxStyle.OkOnly, "Error!")
                Exit Sub
            End If
        End If
        With SaveFileDialog1
            .DefaultExt = "zee"
            .FileName = "*.zee"
            .Filter = "*.zee|*.zee"
            .FilterIndex = 1
            .InitialDirectory = ""
            .OverwritePrompt = True
            .Title = "Save zee File"
            .RestoreDirectory = True
        End With
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            strFilename = SaveFileDialog1.FileName
            ' False means an existing file is replaced rather than appended to.
            objWriter = New System.IO.StreamWriter(strFilename, False)
            objWriter.Write(avrDataString)          'write data without CRLF at ended!
            objWriter.Close()
            objWriter = Nothing
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim objReader As StreamReader
        Dim posData As UInteger
        Dim lenData As UInteger
        ' Clearing both strings first means a cancelled dialog leaves avrDataString empty, so the
        ' length check below ends the handler.
        avrDataString = ""
        flashDataString = ""
        OpenFileDialog1.FileName = "*.zee"
        With OpenFileDialog1
            .Filter = "*.zee|*.zee"
            .FilterIndex = 1
            .InitialDirectory = ""
            .Title = "Open zee File"
            .RestoreDirectory = True
        End With
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            strFilename = OpenFileDialog1.FileName
            objReader = New System.IO.StreamReader(strFilename)
            avrDataString = objReader.ReadToEnd()
            objReader.Close()
            objReader = Nothing
        End If
        If avrDataString.Length = 0 Then Exit Sub
        ' The product name is taken as the substring that starts at the position returned for the
        ' "01:" tag and has the returned length.
        posData = GetDataPosition(avrDataString, "01:", 0)
        lenData = GetDataLength(avrDataString, posData)
        ' An empty AvrDeviceVerTxt means no version constrains the file. Otherwise the file's
        ' product must match it exactly; for example, a file naming "PCDI-10V" with
        ' AvrDeviceVerTxt "PCDI-10" is rejected here.
        If AvrDeviceVerTxt <> "" And AvrDeviceVerTxt <> avrDataString.Substring(posData, lenData) Then
            MsgBox("Incompatible data!", MsgBoxStyle.OkOnly, "Error!")
            Exit Sub
        Else
            ' The label is set before the name is validated and is reset to "" on failure, so an
            ' unknown product never stays displayed.
            LabelProductSelected.Text = avrDataString.Substring(posData, lenData)
            If LabelProductSelected.Text <> "PCDI-10" And LabelProductSelected.Text <> "PCDI-10V" Then
                MsgBox("Incompatible data!", MsgBoxStyle.OkOnly, "Error!")
                LabelProductSelected.Text = ""
                Exit Sub
            Else
                ' The LemonChiffon background marks the label as holding a product that was loaded
                ' from a file.
                TabControl1.Enabled = True
                LabelProductSelected.BackColor = System.Drawing.Color.LemonChiffon
                If LabelProductSelected.Text = "PCDI-10" Then
                    ' The PV parameter tab is enabled only for PCDI-10V. PCDI-10 data leaves those
                    ' controls unavailable.
                    TabPvParameters.Enabled = False
                ElseIf LabelProductSelected.Text = "PCDI-10V" Then
                    TabPvParameters.Enabled = True
                End If
                ' The display routine is chosen from the validated label text, which at this point
                ' is one of the two accepted names.
                If LabelProductSelected.Text = "PCDI-10" Then
                    ShowDataString_pcdi10()
                ElseIf LabelProductSelected.Text = "PCDI-10V" Then
                    ShowDataString_pcdi10v()
                End If
            End If
        End If
    End Sub
End Class
