' Event handlers for the main form drive a controller over a D2XX USB link and keep the form's
' controls in step with the link state. Timer1_Tick polls the link, reads the device identity once
' per connection and enables or disables controls. The Read and Program buttons stop the timer,
' run a blocking EEPROM transfer, then restart it. All handlers share the module-level flags
' ftConnectStatus, avrConnectStatus and comErr, the identity text AvrDeviceVerTxt, and the byte
' buffer dataArray. The point-count handlers show only as many map entry boxes as the chosen
' count.
Imports DalveLin.D2XX_mod

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Operational event"

    ''' <summary>
    ''' Writes the form's settings to EEPROM, reads them back, compares byte by byte and applies
    ''' them only on a full match. Timer1 is stopped first so its polling does not run on the link
    ''' while bytes are being written.
    ''' </summary>
    Private Sub ButtonProgram_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonProgram.Click

        ' With no link there is nothing to write, so the timer restarts and the handler exits
        ' before touching any state.
        If ftConnectStatus = 0 Then
            ProgressBar.Visible = False
            Timer1.Enabled = True
            Exit Sub
        End If

        Timer1.Enabled = False

        EnableAllFunctions(False)

        ProgressBar.Value = 0
        ProgressBar.Visible = True

        ' The model comes from the status box text, which Timer1_Tick sets to AvrDeviceVerTxt only
        ' for the two supported names. With any other text neither branch runs and dataArray is
        ' not refilled here.
        If TextBoxAVRconnect.Text = "PCDI-10" Then

            CollectData_pcdi10()
            ConvertAvrStringToEepData_pcdi10(avrDataString)

        ElseIf TextBoxAVRconnect.Text = "PCDI-10V" Then

            CollectData_pcdi10v()
            ConvertAvrStringToEepData_pcdi10V(avrDataString)

        Else

        End If

        LabelProgram.BackColor = Color.Khaki
        LabelProgram.Text = "programming"
        ' DoEvents lets the label repaint before the blocking write loop holds the UI thread.
        Application.DoEvents()

        'Write to EEPROM:
        AVR_SetAddress(7)

        ' Bytes go out one per call, starting from the address set just above. comErr is checked
        ' after each byte, and the first failure jumps straight to the result without verifying.
        Dim k As UInteger = 0

        While k < dataArraySize

            AVR_WriteEeprom(dataArray(k))

            If comErr = 1 Then
                GoTo ShowResult
            End If

            k += 1

            ' The ratio is computed as a Double and then stored as an Integer. For example, k = 1
            ' and dataArraySize = 3 give 33.33, which is shown as 33.
            ProgressBar.Value = (k / dataArraySize) * 100

        End While

        LabelProgram.BackColor = Color.Gold
        LabelProgram.Text = "verifying"
        Application.DoEvents()

        ' The read-back is decoded to the same string form and then re-encoded below with the
        ' pair of the model written above, so both sides compare in one byte layout.
        Dim verifyDataString As String = ReadAllEep(512)
        ' Any text other than PCDI-10 takes the 10V decoder here, matching the Else of the encode
        ' below.
        If TextBoxAVRconnect.Text = "PCDI-10" Then verifyDataString = ConvertAvrEepDataToString_pcdi10(verifyDataString) Else verifyDataString = ConvertAvrEepDataToString_pcdi10v(verifyDataString)

        ' The bytes just written are saved before the re-encode overwrites dataArray. The array
        ' has indices 0 to 2048, but only 0 to 2047 are filled. The verify loop reads up to
        ' dataArraySize - 1, so only sizes up to 2048 compare copied bytes.
        Dim compare(2048) As Byte

        For m As UInteger = 0 To 2047

            compare(m) = dataArray(m)

        Next

        ' This rebuilds dataArray from the read-back. The copy above is what it is measured
        ' against.
        If TextBoxAVRconnect.Text = "PCDI-10" Then ConvertAvrStringToEepData_pcdi10(verifyDataString) Else ConvertAvrStringToEepData_pcdi10V(verifyDataString)

        'Verify:
        For i As UInteger = 0 To dataArraySize - 1

            ' The first mismatch marks the run as failed and skips AVR_ApplyNewSettings, so the
            ' device is told to use new settings only after every byte has matched.
            If compare(i) <> dataArray(i) Then

                comErr = 1

                GoTo ShowResult

            End If

        Next

        ' This is reached only when every byte was written without comErr and every verified byte
        ' matched.
        AVR_ApplyNewSettings()

' Write failures, verify failures and success all join here. comErr is not set to 0 in this
' handler, so the value it had before the handler ran still counts.
ShowResult:

        ' A comErr value other than 0 or 1 leaves the label showing "verifying".
        If comErr = 0 Then

            LabelProgram.BackColor = Color.LightGreen
            LabelProgram.Text = "ok"

        End If

        If comErr = 1 Then

            LabelProgram.BackColor = Color.Salmon
            LabelProgram.Text = "error"

        End If

        ' This turns the buttons back on whatever the model is. The next Timer1 tick sets them
        ' again from avrConnectStatus and AvrDeviceVerTxt.
        EnableAllFunctions(True)

        ProgressBar.Visible = False
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Reads the EEPROM twice and accepts the data only if both reads are identical strings. It
    ''' then decodes and shows the data for the model named in AvrDeviceVerTxt, not in the status
    ''' box.
    ''' </summary>
    Private Sub ButtonRead_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRead.Click

        If ftConnectStatus = 0 Then
            ProgressBar.Visible = False
            Timer1.Enabled = True
            Exit Sub
        End If

        Timer1.Enabled = False

        EnableAllFunctions(False)

        ProgressBar.Value = 0
        ProgressBar.Visible = True

        LabelRead.BackColor = Color.Khaki
        LabelRead.Text = "reading"
        Application.DoEvents()

        ' The raw string is kept in avrEepDataString, and only the decoded copy goes into
        ' avrDataString.
        avrEepDataString = ReadAllEep(223)

        If comErr = 1 Then
            GoTo ReadError
        End If

        LabelRead.BackColor = Color.Gold
        LabelRead.Text = "verifying"
        Application.DoEvents()

        ' A second read that differs in any character counts as a communication error, the same as
        ' a failed transfer.
        If avrEepDataString <> ReadAllEep(223) Then
            comErr = 1
        End If

        If comErr = 1 Then
            GoTo ReadError
        End If

        LabelRead.BackColor = Color.LightGreen
        LabelRead.Text = "ok"

        ' Only the two supported names are decoded and shown. Any other name falls through to
        ' ReadError with comErr at 0, so "ok" stays on the label and the form fields are left
        ' unchanged.
        If AvrDeviceVerTxt = "PCDI-10" Then

            avrDataString = ConvertAvrEepDataToString_pcdi10(avrEepDataString)

            ShowDataString_pcdi10()

            ' Jumping to ReadDone skips the error label block.
            GoTo ReadDone

        ElseIf AvrDeviceVerTxt = "PCDI-10V" Then

            avrDataString = ConvertAvrEepDataToString_pcdi10v(avrEepDataString)

            ShowDataString_pcdi10v()

            GoTo ReadDone

        Else

        End If

' Both failed reads land here. The check repeats so that a fall-through with comErr 0 does not
' paint the label red.
ReadError:

        If comErr = 1 Then

            LabelRead.BackColor = Color.Salmon
            LabelRead.Text = "error"

        End If

ReadDone:

        EnableAllFunctions(True)

        ProgressBar.Visible = False
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Polls the link on each tick. It connects when there is no link, drops both flags when
    ''' FT_GetStatus fails, identifies the device once when CTS goes high, and then sets every
    ''' control from the two flags.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim ftStatus As FT_STATUS

        ' blocks counts ticks while either result label is not grey. After 10 such ticks, both
        ' labels go back to "---". The count is not reset when a new result is shown, so a result
        ' that appears before the last reset can clear after fewer than 10 ticks.
        If (LabelRead.BackColor <> Color.Gainsboro) Or (LabelProgram.BackColor <> Color.Gainsboro) Then
            blocks += 1
        End If

        If blocks >= 10 Then

            LabelRead.Text = "---"
            LabelRead.BackColor = Color.Gainsboro
            LabelProgram.Text = "---"
            LabelProgram.BackColor = Color.Gainsboro

            blocks = 0

        End If

        ' With no link, one connect attempt is made per tick. With a link, FT_GetStatus is used
        ' only as a check that the link is alive; its queue counts are not used here.
        If ftConnectStatus = 0 Then

            AVR_FT_Connect()

            If comErr = 1 Then
                GoTo CheckData
            End If

        Else

            ftStatus = FT_GetStatus(ftHandle, rxSize, txSize, bW)

            If ftStatus <> FT_STATUS.FT_OK Then

                ' Losing the link also clears the device flag, so the next connect goes through
                ' identification again.
                ftConnectStatus = 0
                avrConnectStatus = 0

                GoTo CheckData

            End If

        End If

        ' A low CTS line is taken to mean no device is attached.
        If AVR_GetCTS() = 0 Then

            avrConnectStatus = 0

        Else

            ' A device that is already identified is not queried again, so the identity is read
            ' once per CTS-high period.
            If avrConnectStatus = 1 Then
                GoTo CheckData
            End If

            ' A purge mask of 3 clears both the receive and transmit buffers before the identity
            ' request. On failure the tick exits without reaching CheckData, so the controls keep
            ' their state until the next tick.
            If FT_Purge(ftHandle, 3) <> FT_STATUS.FT_OK Then

                comErr = 1

                Exit Sub

            End If

            ' Controls are off while the identity exchange runs, so no click can start another
            ' transfer during it.
            EnableAllFunctions(False)

            AVR_ReadDeviceIdent()

            EnableAllFunctions(True)

            'disable page PCIP-10V if connected with PCDI-10
            If AvrDeviceVerTxt = "PCDI-10" Then
                TabPvParameters.Enabled = False
            End If

            If AvrDeviceVerTxt = "PCDI-10V" Then
                TabPvParameters.Enabled = True
            End If

            ' A failed identity leaves avrConnectStatus at 0, so with CTS still high the identity
            ' is tried again on the next tick.
            If comErr = 1 Then

                avrConnectStatus = 0

            Else

                avrConnectStatus = 1

            End If

        End If

' From here on, the controls are set only from the two flags and the identity text.
CheckData:

        If ftConnectStatus = 0 Then
            TabControl1.Enabled = False
            FileToolStripMenuItem.Enabled = False
            SelectProductToolStripMenuItem.Enabled = False
            LabelProductSelected.Text = ""
            LabelProductSelected.BackColor = Color.Gainsboro
            TextBoxFTconnect.BackColor = Color.Salmon
            TextBoxFTconnect.Text = "not connected"
        End If

        If ftConnectStatus = 1 Then

            TabControl1.Enabled = True
            FileToolStripMenuItem.Enabled = True
            TextBoxFTconnect.BackColor = Color.LightGreen
            TextBoxFTconnect.Text = "connected"

        End If

        ' Manual product selection is offered only when the link is up but no device answers.
        If avrConnectStatus = 0 Then

            If ftConnectStatus = 1 Then
                SelectProductToolStripMenuItem.Enabled = True
            End If

            TextBoxAVRconnect.BackColor = Color.Salmon
            TextBoxAVRconnect.Text = "not connected"

            TextBoxSoftwareVer.BackColor = Color.Gainsboro
            TextBoxSoftwareVer.Text = ""

            ButtonRead.Enabled = False
            ButtonProgram.Enabled = False
            ConnectToolStripMenuItem.Enabled = False
            ButtonTestPvClose.Enabled = False
            ButtonTestPvOpen.Enabled = False

            ' Clearing the identity here means a later reconnect cannot reuse a stale model name.
            AvrDeviceVerTxt = ""
            AvrSoftwareVer = ""

        End If

        If avrConnectStatus = 1 Then

            SelectProductToolStripMenuItem.Enabled = False
            TextBoxAVRconnect.BackColor = Color.SkyBlue

            'Check device type: PCDI-10 or PCDI-10V
            If AvrDeviceVerTxt = "PCDI-10" Or AvrDeviceVerTxt = "PCDI-10V" Then

                TextBoxAVRconnect.Text = AvrDeviceVerTxt
                LabelProductSelected.Text = AvrDeviceVerTxt
                LabelProductSelected.BackColor = Color.LemonChiffon

                ButtonRead.Enabled = True
                ButtonProgram.Enabled = True
                ConnectToolStripMenuItem.Enabled = True
                ButtonTestPvClose.Enabled = True
                ButtonTestPvOpen.Enabled = True

            End If

            ' An unknown model keeps the PV test buttons usable but blocks Read, Program and the
            ' monitor.
            If AvrDeviceVerTxt <> "PCDI-10" And AvrDeviceVerTxt <> "PCDI-10V" Then

                TextBoxAVRconnect.Text = "not supported"
                ButtonRead.Enabled = False
                ButtonProgram.Enabled = False
                ConnectToolStripMenuItem.Enabled = False
                ButtonTestPvClose.Enabled = True
                ButtonTestPvOpen.Enabled = True

            End If

            TextBoxSoftwareVer.BackColor = Color.SkyBlue
            TextBoxSoftwareVer.Text = AvrSoftwareVer

            ' For supported names the label was just set to the same text, so this only clears a
            ' manual selection that does not match an unsupported or empty identity.
            If AvrDeviceVerTxt <> LabelProductSelected.Text Then

                LabelProductSelected.Text = ""
                LabelProductSelected.BackColor = Color.Gainsboro

            End If

        End If

    End Sub

    ''' <summary>
    ''' Turns the main controls on or off as a group around blocking transfers. Enabling does not
    ''' turn SelectProductToolStripMenuItem back on; Timer1_Tick decides that from the connection
    ''' flags.
    ''' </summary>
    Private Sub EnableAllFunctions(ByVal _Enable As Boolean)

        If _Enable = False Then

            ButtonProgram.Enabled = False
            ButtonRead.Enabled = False
            TabControl1.Enabled = False
            FileToolStripMenuItem.Enabled = False
            SelectProductToolStripMenuItem.Enabled = False
            ConnectToolStripMenuItem.Enabled = False
            AboutToolStripMenuItem.Enabled = False

        End If

        If _Enable = True Then

            ButtonProgram.Enabled = True
            ButtonRead.Enabled = True
            TabControl1.Enabled = True
            FileToolStripMenuItem.Enabled = True
            ConnectToolStripMenuItem.Enabled = True
            AboutToolStripMenuItem.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Lets the user pick the model by hand. The menu is enabled only when the link is up and no
    ''' device is identified. When a device is later identified, Timer1_Tick replaces or clears this
    ''' label.
    ''' </summary>
    Private Sub PCDI10ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PCDI10ToolStripMenuItem.Click

        LabelProductSelected.Text = "PCDI-10"
        LabelProductSelected.BackColor = Color.LemonChiffon
        TabControl1.Enabled = True

        'disable page PCIP-10V if connected with PCDI-10
        TabPvParameters.Enabled = False

    End Sub

    ''' <summary>
    ''' Same as the PCDI-10 choice, but leaves the PV parameter page usable.
    ''' </summary>
    Private Sub PCDI10VToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PCDI10VToolStripMenuItem.Click

        LabelProductSelected.Text = "PCDI-10V"
        LabelProductSelected.BackColor = Color.LemonChiffon
        TabControl1.Enabled = True

        'enable page PCIP-10V if connected with PCDI-10V
        TabPvParameters.Enabled = True

    End Sub

    ''' <summary>
    ''' Show opens the monitor form without blocking this form, so the timer keeps polling while it
    ''' is open.
    ''' </summary>
    Private Sub ConnectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectToolStripMenuItem.Click

        FormMonitor.Show()

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        FormAbout.Show()

    End Sub

#End Region

#Region "Other events"

    ''' <summary>
    ''' Points 1 to 4 of map 1 are never changed here. For a count N from 4 to 10, rpm and angle
    ''' boxes 5 to N are enabled and N+1 to 10 are disabled. For example, 7 enables 5, 6 and 7 and
    ''' disables 8, 9 and 10. Values outside 4 to 10 match no block and leave the boxes as they
    ''' were.
    ''' </summary>
    Private Sub NrIgnPoints1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NrIgnPoints1.ValueChanged

        ' Each block sets all six upper boxes, so the result does not depend on the previous
        ' count.
        If NrIgnPoints1.Value = 10 Then

            IgnRpmPoint5Map1.Enabled = True
            IgnRpmPoint6Map1.Enabled = True
            IgnRpmPoint7Map1.Enabled = True
            IgnRpmPoint8Map1.Enabled = True
            IgnRpmPoint9Map1.Enabled = True
            IgnRpmPoint10Map1.Enabled = True

            IgnAnglePoint5Map1.Enabled = True
            IgnAnglePoint6Map1.Enabled = True
            IgnAnglePoint7Map1.Enabled = True
            IgnAnglePoint8Map1.Enabled = True
            IgnAnglePoint9Map1.Enabled = True
            IgnAnglePoint10Map1.Enabled = True

        End If

        If NrIgnPoints1.Value = 9 Then

            IgnRpmPoint5Map1.Enabled = True
            IgnRpmPoint6Map1.Enabled = True
            IgnRpmPoint7Map1.Enabled = True
            IgnRpmPoint8Map1.Enabled = True
            IgnRpmPoint9Map1.Enabled = True
            IgnRpmPoint10Map1.Enabled = False

            IgnAnglePoint5Map1.Enabled = True
            IgnAnglePoint6Map1.Enabled = True
            IgnAnglePoint7Map1.Enabled = True
            IgnAnglePoint8Map1.Enabled = True
            IgnAnglePoint9Map1.Enabled = True
            IgnAnglePoint10Map1.Enabled = False

        End If

        If NrIgnPoints1.Value = 8 Then

            IgnRpmPoint5Map1.Enabled = True
            IgnRpmPoint6Map1.Enabled = True
            IgnRpmPoint7Map1.Enabled = True
            IgnRpmPoint8Map1.Enabled = True
            IgnRpmPoint9Map1.Enabled = False
            IgnRpmPoint10Map1.Enabled = False

            IgnAnglePoint5Map1.Enabled = True
            IgnAnglePoint6Map1.Enabled = True
            IgnAnglePoint7Map1.Enabled = True
            IgnAnglePoint8Map1.Enabled = True
            IgnAnglePoint9Map1.Enabled = False
            IgnAnglePoint10Map1.Enabled = False

        End If

        If NrIgnPoints1.Value = 7 Then

            IgnRpmPoint5Map1.Enabled = True
            IgnRpmPoint6Map1.Enabled = True
            IgnRpmPoint7Map1.Enabled = True
            IgnRpmPoint8Map1.Enabled = False
            IgnRpmPoint9Map1.Enabled = False
            IgnRpmPoint10Map1.Enabled = False

            IgnAnglePoint5Map1.Enabled = True
            IgnAnglePoint6Map1.Enabled = True
            IgnAnglePoint7Map1.Enabled = True
            IgnAnglePoint8Map1.Enabled = False
            IgnAnglePoint9Map1.Enabled = False
            IgnAnglePoint10Map1.Enabled = False

        End If

        If NrIgnPoints1.Value = 6 Then

            IgnRpmPoint5Map1.Enabled = True
            IgnRpmPoint6Map1.Enabled = True
            IgnRpmPoint7Map1.Enabled = False
            IgnRpmPoint8Map1.Enabled = False
            IgnRpmPoint9Map1.Enabled = False
            IgnRpmPoint10Map1.Enabled = False

            IgnAnglePoint5Map1.Enabled = True
            IgnAnglePoint6Map1.Enabled = True
            IgnAnglePoint7Map1.Enabled = False
            IgnAnglePoint8Map1.Enabled = False
            IgnAnglePoint9Map1.Enabled = False
            IgnAnglePoint10Map1.Enabled = False

        End If

        If NrIgnPoints1.Value = 5 Then

            IgnRpmPoint5Map1.Enabled = True
            IgnRpmPoint6Map1.Enabled = False
            IgnRpmPoint7Map1.Enabled = False
            IgnRpmPoint8Map1.Enabled = False
            IgnRpmPoint9Map1.Enabled = False
            IgnRpmPoint10Map1.Enabled = False

            IgnAnglePoint5Map1.Enabled = True
            IgnAnglePoint6Map1.Enabled = False
            IgnAnglePoint7Map1.Enabled = False
            IgnAnglePoint8Map1.Enabled = False
            IgnAnglePoint9Map1.Enabled = False
            IgnAnglePoint10Map1.Enabled = False

        End If

        ' At the lowest count only points 1 to 4 stay editable.
        If NrIgnPoints1.Value = 4 Then

            IgnRpmPoint5Map1.Enabled = False
            IgnRpmPoint6Map1.Enabled = False
            IgnRpmPoint7Map1.Enabled = False
            IgnRpmPoint8Map1.Enabled = False
            IgnRpmPoint9Map1.Enabled = False
            IgnRpmPoint10Map1.Enabled = False

            IgnAnglePoint5Map1.Enabled = False
            IgnAnglePoint6Map1.Enabled = False
            IgnAnglePoint7Map1.Enabled = False
            IgnAnglePoint8Map1.Enabled = False
            IgnAnglePoint9Map1.Enabled = False
            IgnAnglePoint10Map1.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Same rule as map 1, applied to the map 2 boxes. Each count from 4 to 10 sets boxes 5 to 10,
    ''' and other values change nothing.
    ''' </summary>
    Private Sub NrIgnPoints2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NrIgnPoints2.ValueChanged

        If NrIgnPoints2.Value = 10 Then

            IgnRpmPoint5Map2.Enabled = True
            IgnRpmPoint6Map2.Enabled = True
            IgnRpmPoint7Map2.Enabled = True
            IgnRpmPoint8Map2.Enabled = True
            IgnRpmPoint9Map2.Enabled = True
            IgnRpmPoint10Map2.Enabled = True

            IgnAnglePoint5Map2.Enabled = True
            IgnAnglePoint6Map2.Enabled = True
            IgnAnglePoint7Map2.Enabled = True
            IgnAnglePoint8Map2.Enabled = True
            IgnAnglePoint9Map2.Enabled = True
            IgnAnglePoint10Map2.Enabled = True

        End If

        If NrIgnPoints2.Value = 9 Then

            IgnRpmPoint5Map2.Enabled = True
            IgnRpmPoint6Map2.Enabled = True
            IgnRpmPoint7Map2.Enabled = True
            IgnRpmPoint8Map2.Enabled = True
            IgnRpmPoint9Map2.Enabled = True
            IgnRpmPoint10Map2.Enabled = False

            IgnAnglePoint5Map2.Enabled = True
            IgnAnglePoint6Map2.Enabled = True
            IgnAnglePoint7Map2.Enabled = True
            IgnAnglePoint8Map2.Enabled = True
            IgnAnglePoint9Map2.Enabled = True
            IgnAnglePoint10Map2.Enabled = False

        End If

        If NrIgnPoints2.Value = 8 Then

            IgnRpmPoint5Map2.Enabled = True
            IgnRpmPoint6Map2.Enabled = True
            IgnRpmPoint7Map2.Enabled = True
            IgnRpmPoint8Map2.Enabled = True
            IgnRpmPoint9Map2.Enabled = False
            IgnRpmPoint10Map2.Enabled = False

            IgnAnglePoint5Map2.Enabled = True
            IgnAnglePoint6Map2.Enabled = True
            IgnAnglePoint7Map2.Enabled = True
            IgnAnglePoint8Map2.Enabled = True
            IgnAnglePoint9Map2.Enabled = False
            IgnAnglePoint10Map2.Enabled = False

        End If

        If NrIgnPoints2.Value = 7 Then

            IgnRpmPoint5Map2.Enabled = True
            IgnRpmPoint6Map2.Enabled = True
            IgnRpmPoint7Map2.Enabled = True
            IgnRpmPoint8Map2.Enabled = False
            IgnRpmPoint9Map2.Enabled = False
            IgnRpmPoint10Map2.Enabled = False

            IgnAnglePoint5Map2.Enabled = True
            IgnAnglePoint6Map2.Enabled = True
            IgnAnglePoint7Map2.Enabled = True
            IgnAnglePoint8Map2.Enabled = False
            IgnAnglePoint9Map2.Enabled = False
            IgnAnglePoint10Map2.Enabled = False

        End If

        If NrIgnPoints2.Value = 6 Then

            IgnRpmPoint5Map2.Enabled = True
            IgnRpmPoint6Map2.Enabled = True
            IgnRpmPoint7Map2.Enabled = False
            IgnRpmPoint8Map2.Enabled = False
            IgnRpmPoint9Map2.Enabled = False
            IgnRpmPoint10Map2.Enabled = False

            IgnAnglePoint5Map2.Enabled = True
            IgnAnglePoint6Map2.Enabled = True
            IgnAnglePoint7Map2.Enabled = False
            IgnAnglePoint8Map2.Enabled = False
            IgnAnglePoint9Map2.Enabled = False
            IgnAnglePoint10Map2.Enabled = False

        End If

        If NrIgnPoints2.Value = 5 Then

            IgnRpmPoint5Map2.Enabled = True
            IgnRpmPoint6Map2.Enabled = False
            IgnRpmPoint7Map2.Enabled = False
            IgnRpmPoint8Map2.Enabled = False
            IgnRpmPoint9Map2.Enabled = False
            IgnRpmPoint10Map2.Enabled = False

            IgnAnglePoint5Map2.Enabled = True
            IgnAnglePoint6Map2.Enabled = False
            IgnAnglePoint7Map2.Enabled = False
            IgnAnglePoint8Map2.Enabled = False
            IgnAnglePoint9Map2.Enabled = False
            IgnAnglePoint10Map2.Enabled = False

        End If

        ' A count of 4 disables all of points 5 to 10 of map 2.
        If NrIgnPoints2.Value = 4 Then

            IgnRpmPoint5Map2.Enabled = False
            IgnRpmPoint6Map2.Enabled = False
            IgnRpmPoint7Map2.Enabled = False
            IgnRpmPoint8Map2.Enabled = False
            IgnRpmPoint9Map2.Enabled = False
            IgnRpmPoint10Map2.Enabled = False

            IgnAnglePoint5Map2.Enabled = False
            IgnAnglePoint6Map2.Enabled = False
            IgnAnglePoint7Map2.Enabled = False
            IgnAnglePoint8Map2.Enabled = False
            IgnAnglePoint9Map2.Enabled = False
            IgnAnglePoint10Map2.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Points 1 and 2 of PV map 1 are never changed. For a count N from 2 to 8, rpm and angle boxes
    ''' 3 to N are enabled and N+1 to 8 are disabled. For example, 5 enables 3, 4 and 5 and disables
    ''' 6, 7 and 8. Values outside 2 to 8 leave the boxes unchanged.
    ''' </summary>
    Private Sub NrPvPoints1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NrPvPoints1.ValueChanged

        If NrPvPoints1.Value = 8 Then

            PvRpmPoint3Map1.Enabled = True
            PvRpmPoint4Map1.Enabled = True
            PvRpmPoint5Map1.Enabled = True
            PvRpmPoint6Map1.Enabled = True
            PvRpmPoint7Map1.Enabled = True
            PvRpmPoint8Map1.Enabled = True

            PvAnglePoint3Map1.Enabled = True
            PvAnglePoint4Map1.Enabled = True
            PvAnglePoint5Map1.Enabled = True
            PvAnglePoint6Map1.Enabled = True
            PvAnglePoint7Map1.Enabled = True
            PvAnglePoint8Map1.Enabled = True

        End If

        If NrPvPoints1.Value = 7 Then

            PvRpmPoint3Map1.Enabled = True
            PvRpmPoint4Map1.Enabled = True
            PvRpmPoint5Map1.Enabled = True
            PvRpmPoint6Map1.Enabled = True
            PvRpmPoint7Map1.Enabled = True
            PvRpmPoint8Map1.Enabled = False

            PvAnglePoint3Map1.Enabled = True
            PvAnglePoint4Map1.Enabled = True
            PvAnglePoint5Map1.Enabled = True
            PvAnglePoint6Map1.Enabled = True
            PvAnglePoint7Map1.Enabled = True
            PvAnglePoint8Map1.Enabled = False

        End If

        If NrPvPoints1.Value = 6 Then

            PvRpmPoint3Map1.Enabled = True
            PvRpmPoint4Map1.Enabled = True
            PvRpmPoint5Map1.Enabled = True
            PvRpmPoint6Map1.Enabled = True
            PvRpmPoint7Map1.Enabled = False
            PvRpmPoint8Map1.Enabled = False

            PvAnglePoint3Map1.Enabled = True
            PvAnglePoint4Map1.Enabled = True
            PvAnglePoint5Map1.Enabled = True
            PvAnglePoint6Map1.Enabled = True
            PvAnglePoint7Map1.Enabled = False
            PvAnglePoint8Map1.Enabled = False

        End If

        If NrPvPoints1.Value = 5 Then

            PvRpmPoint3Map1.Enabled = True
            PvRpmPoint4Map1.Enabled = True
            PvRpmPoint5Map1.Enabled = True
            PvRpmPoint6Map1.Enabled = False
            PvRpmPoint7Map1.Enabled = False
            PvRpmPoint8Map1.Enabled = False

            PvAnglePoint3Map1.Enabled = True
            PvAnglePoint4Map1.Enabled = True
            PvAnglePoint5Map1.Enabled = True
            PvAnglePoint6Map1.Enabled = False
            PvAnglePoint7Map1.Enabled = False
            PvAnglePoint8Map1.Enabled = False

        End If

        If NrPvPoints1.Value = 4 Then

            PvRpmPoint3Map1.Enabled = True
            PvRpmPoint4Map1.Enabled = True
            PvRpmPoint5Map1.Enabled = False
            PvRpmPoint6Map1.Enabled = False
            PvRpmPoint7Map1.Enabled = False
            PvRpmPoint8Map1.Enabled = False

            PvAnglePoint3Map1.Enabled = True
            PvAnglePoint4Map1.Enabled = True
            PvAnglePoint5Map1.Enabled = False
            PvAnglePoint6Map1.Enabled = False
            PvAnglePoint7Map1.Enabled = False
            PvAnglePoint8Map1.Enabled = False

        End If

        ' A count of 3 leaves only point 3 editable above the fixed first two.
        If NrPvPoints1.Value = 3 Then

            PvRpmPoint3Map1.Enabled = True
            PvRpmPoint4Map1.Enabled = False
            PvRpmPoint5Map1.Enabled = False
            PvRpmPoint6Map1.Enabled = False
            PvRpmPoint7Map1.Enabled = False
            PvRpmPoint8Map1.Enabled = False

            PvAnglePoint3Map1.Enabled = True
            PvAnglePoint4Map1.Enabled = False
            PvAnglePoint5Map1.Enabled = False
            PvAnglePoint6Map1.Enabled = False
            PvAnglePoint7Map1.Enabled = False
            PvAnglePoint8Map1.Enabled = False

        End If

        ' At 2, only the two fixed points remain editable.
        If NrPvPoints1.Value = 2 Then

            PvRpmPoint3Map1.Enabled = False
            PvRpmPoint4Map1.Enabled = False
            PvRpmPoint5Map1.Enabled = False
            PvRpmPoint6Map1.Enabled = False
            PvRpmPoint7Map1.Enabled = False
            PvRpmPoint8Map1.Enabled = False

            PvAnglePoint3Map1.Enabled = False
            PvAnglePoint4Map1.Enabled = False
            PvAnglePoint5Map1.Enabled = False
            PvAnglePoint6Map1.Enabled = False
            PvAnglePoint7Map1.Enabled = False
            PvAnglePoint8Map1.Enabled = False

        End If

    End Sub

#End Region

End Class
