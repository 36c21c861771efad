''' <summary>
''' Shows a live readout polled from the device: each timer tick stops its own timer and the main
''' form's, sets a device address and reads consecutive values for RPM, ignition angle, PV angle,
''' map numbers and digital states. Only this form's timer is restarted after a good poll, so the
''' main form's polling stays paused while the monitor is open. Loading disables the main form, and
''' closing after an exit click or ten failed polls re-enables it and its timer. ExitButton lets a
''' click made during a poll be acted on when that poll ends.
''' </summary>
Public Class FormMonitor
    Public ExitButton As Byte
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disable main timer
        Dim el As Byte
        Dim ChDecStr As String
        Dim Value As String
        ' el counts failed passes; each comErr restarts the whole sequence from address 0.
        el = 0
        Timer1.Enabled = False
        Form1.Timer1.Enabled = False

ErrLoop:
        ' Set (idle) address : 00h
        Call AVR_SetAddress(0)
        If comErr = 1 Then GoTo ExitErr
        ' Read RPM
        Value = Avr_ReadData()
        If comErr = 1 Then GoTo ExitErr
        ' The two reads are joined in order and converted together as one 16-bit value.
        Value += Avr_ReadData()
        If comErr = 1 Then GoTo ExitErr
        LabelRpm.Text = Convert16StrToDec(Value)
        ' Read ignition
        Dim IgnAngle As Decimal
        Value = Avr_ReadData()
        If comErr = 1 Then GoTo ExitErr
        Value += Avr_ReadData()
        If comErr = 1 Then GoTo ExitErr
        ' Dividing by 10 gives one decimal place, so a raw 125 shows as 12.5.
        IgnAngle = Convert16StrToDec(Value) / 10
        LabelIgnAngle.Text = Format(IgnAngle, "0.0")
        ' Read PV
        Value = Avr_ReadData()
        If comErr = 1 Then GoTo ExitErr
        LabelPvAngle.Text = ConvertStrToDec(Value)
        ' Read IGN & PV map #
        Call AVR_SetAddress(6)
        If comErr = 1 Then GoTo ExitErr
        Value = Avr_ReadData()
        If comErr = 1 Then GoTo ExitErr
        ChDecStr = ConvertStrToDec(Value)
        LabelIgnMap.Text = "#" & ChDecStr
        Value = Avr_ReadData()
        If comErr = 1 Then GoTo ExitErr
        ChDecStr = ConvertStrToDec(Value)
        LabelPvMap.Text = "#" & ChDecStr
        ' Read digital inputs
        Call AVR_SetAddress(12)
        If comErr = 1 Then GoTo ExitErr
        Value = Avr_ReadData()
        If comErr = 1 Then GoTo ExitErr
        ChDecStr = ConvertStrToDec(Value)
        ' A value other than 0 or 1 leaves the label as the previous tick set it.
        If ChDecStr = 0 Then
            LabelShiftLight.ForeColor = Color.Blue
            LabelShiftLight.Text = "OFF"
        End If
        If ChDecStr = 1 Then
            LabelShiftLight.ForeColor = Color.Red
            LabelShiftLight.Text = "ON"
        End If
        ' Read digital outputs
        ' RPM limiter
        Value = Avr_ReadData()
        If comErr = 1 Then GoTo ExitErr
        ChDecStr = ConvertStrToDec(Value)
        If ChDecStr = 0 Then
            LabelRevLimit.Text = ""
        End If
        If ChDecStr = 1 Then
            LabelRevLimit.Text = "REV LIMIT"
        End If
        ' PV error
        Value = Avr_ReadData()
        If comErr = 1 Then GoTo ExitErr
        ChDecStr = ConvertStrToDec(Value)
        If ChDecStr = 0 Then
            LabelPvErr.Text = ""
        End If
        If ChDecStr = 1 Then
            LabelPvErr.Text = "PV Error 1"
        End If
        ' Any other value keeps the previous PV error text.
        If ChDecStr = 2 Then
            LabelPvErr.Text = "PV Error 2"
        End If
        ' Did exit button click ?
        If ExitButton = 1 Then
            ' Close window
            GoTo CloseWindow
        Else
            ' Enable timers
            Timer1.Enabled = True
            Exit Sub
        End If

ExitErr:
        el = el + 1
        ' The tenth failure falls through into the same close path as the exit button.
        If el < 10 Then GoTo ErrLoop

        ' Communication down
CloseWindow:
        ' Disable timer
        Timer1.Enabled = False
        Form1.Enabled = True
        Form1.Timer1.Enabled = True
        Me.Close()
    End Sub
    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        ' Exit
        ExitButton = 1
        ' If freeze then return
        If Timer1.Enabled = False Then Exit Sub
        ' Purge FIFO
        FT_Purge(ftHandle, 1)
        Timer1.Enabled = False
        Form1.Enabled = True
        Form1.Timer1.Enabled = True
        Me.Close()
    End Sub
    Private Sub FormMonitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' On load clear exit button
        ExitButton = 0
        ' Block main window
        Form1.Enabled = False
        ' When P/10 display only RPM and ignition
        ' set form objects
        If AvrDeviceVerTxt = "PCDI-10" Then
            ' These controls are hidden for that device type, leaving RPM and ignition.
            LabelPvAngle.Visible = False
            PvLabel.Visible = False
            Label4.Visible = False
            LabelPvErr.Visible = False
            LabelPvMap.Visible = False
            Label9.Visible = False
        End If
    End Sub
End Class
