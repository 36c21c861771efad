' Keeps the PV point editors of maps 2 to 5 in step with their point-count selectors, and gives
' ignition maps 1 and 2 buttons that shift a whole curve. Each NrPvPointsN change handler enables
' the RPM and angle controls of map N for points 3 up to the selected count and disables the rest
' up to point 8, so the two rows of a map end up with the same enabled set. The ignition plus and
' minus handlers move all ten angle points of one map by 0.1 in a single click. The remaining
' handlers open the FormPvClose and FormPvOpen windows. None of these methods call each other or
' share state; they only read and write the form's own controls.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Runs only when NrPvPoints2 changes, so the enabled state seen before the first change is
    ''' whatever the controls already held. Points 1 and 2 of map 2 are never touched, so a map
    ''' always keeps at least two editable points. The seven If blocks compare against exact whole
    ''' values from 2 to 8, so at most one of them matches. Any other value, such as 1 or 9, matches
    ''' none, and every control keeps its previous Enabled state.
    ''' </summary>
    Private Sub NrPvPoints2_ValueChanged(sender As Object, e As EventArgs) Handles NrPvPoints2.ValueChanged
        ' Eight points is the full map. Both rows are enabled through point 8, so every editor of
        ' map 2 becomes usable.
        If NrPvPoints2.Value = 8 Then
            PvRpmPoint3Map2.Enabled = True
            PvRpmPoint4Map2.Enabled = True
            PvRpmPoint5Map2.Enabled = True
            PvRpmPoint6Map2.Enabled = True
            PvRpmPoint7Map2.Enabled = True
            PvRpmPoint8Map2.Enabled = True

            PvAnglePoint3Map2.Enabled = True
            PvAnglePoint4Map2.Enabled = True
            PvAnglePoint5Map2.Enabled = True
            PvAnglePoint6Map2.Enabled = True
            PvAnglePoint7Map2.Enabled = True
            PvAnglePoint8Map2.Enabled = True
        End If

        ' For a count of k, points 3 through k are enabled and points k+1 through 8 are disabled.
        ' Here k is 7, so only point 8 in each row is switched off.
        If NrPvPoints2.Value = 7 Then
            PvRpmPoint3Map2.Enabled = True
            PvRpmPoint4Map2.Enabled = True
            PvRpmPoint5Map2.Enabled = True
            PvRpmPoint6Map2.Enabled = True
            PvRpmPoint7Map2.Enabled = True
            PvRpmPoint8Map2.Enabled = False

            PvAnglePoint3Map2.Enabled = True
            PvAnglePoint4Map2.Enabled = True
            PvAnglePoint5Map2.Enabled = True
            PvAnglePoint6Map2.Enabled = True
            PvAnglePoint7Map2.Enabled = True
            PvAnglePoint8Map2.Enabled = False
        End If

        ' For example, going from 8 to 6 disables points 7 and 8 in both rows and re-enables 3 to
        ' 6. Those were already on, so setting them again changes nothing visible.
        If NrPvPoints2.Value = 6 Then
            PvRpmPoint3Map2.Enabled = True
            PvRpmPoint4Map2.Enabled = True
            PvRpmPoint5Map2.Enabled = True
            PvRpmPoint6Map2.Enabled = True
            PvRpmPoint7Map2.Enabled = False
            PvRpmPoint8Map2.Enabled = False

            PvAnglePoint3Map2.Enabled = True
            PvAnglePoint4Map2.Enabled = True
            PvAnglePoint5Map2.Enabled = True
            PvAnglePoint6Map2.Enabled = True
            PvAnglePoint7Map2.Enabled = False
            PvAnglePoint8Map2.Enabled = False
        End If

        ' With five points, 3, 4 and 5 are enabled and 6, 7 and 8 are disabled. Every block sets
        ' all six controls in each row, so the result does not depend on the previous count.
        If NrPvPoints2.Value = 5 Then
            PvRpmPoint3Map2.Enabled = True
            PvRpmPoint4Map2.Enabled = True
            PvRpmPoint5Map2.Enabled = True
            PvRpmPoint6Map2.Enabled = False
            PvRpmPoint7Map2.Enabled = False
            PvRpmPoint8Map2.Enabled = False


            PvAnglePoint3Map2.Enabled = True
            PvAnglePoint4Map2.Enabled = True
            PvAnglePoint5Map2.Enabled = True
            PvAnglePoint6Map2.Enabled = False
            PvAnglePoint7Map2.Enabled = False
            PvAnglePoint8Map2.Enabled = False
        End If

        ' Four points leave only 3 and 4 editable beyond the two fixed points.
        If NrPvPoints2.Value = 4 Then
            PvRpmPoint3Map2.Enabled = True
            PvRpmPoint4Map2.Enabled = True
            PvRpmPoint5Map2.Enabled = False
            PvRpmPoint6Map2.Enabled = False
            PvRpmPoint7Map2.Enabled = False
            PvRpmPoint8Map2.Enabled = False

            PvAnglePoint3Map2.Enabled = True
            PvAnglePoint4Map2.Enabled = True
            PvAnglePoint5Map2.Enabled = False
            PvAnglePoint6Map2.Enabled = False
            PvAnglePoint7Map2.Enabled = False
            PvAnglePoint8Map2.Enabled = False
        End If

        ' Three points leave only point 3 enabled beyond the two fixed points.
        If NrPvPoints2.Value = 3 Then
            PvRpmPoint3Map2.Enabled = True
            PvRpmPoint4Map2.Enabled = False
            PvRpmPoint5Map2.Enabled = False
            PvRpmPoint6Map2.Enabled = False
            PvRpmPoint7Map2.Enabled = False
            PvRpmPoint8Map2.Enabled = False

            PvAnglePoint3Map2.Enabled = True
            PvAnglePoint4Map2.Enabled = False
            PvAnglePoint5Map2.Enabled = False
            PvAnglePoint6Map2.Enabled = False
            PvAnglePoint7Map2.Enabled = False
            PvAnglePoint8Map2.Enabled = False
        End If

        ' The smallest count handled. All points from 3 to 8 are disabled in both rows, and only
        ' the untouched points 1 and 2 stay as they were.
        If NrPvPoints2.Value = 2 Then
            PvRpmPoint3Map2.Enabled = False
            PvRpmPoint4Map2.Enabled = False
            PvRpmPoint5Map2.Enabled = False
            PvRpmPoint6Map2.Enabled = False
            PvRpmPoint7Map2.Enabled = False
            PvRpmPoint8Map2.Enabled = False

            PvAnglePoint3Map2.Enabled = False
            PvAnglePoint4Map2.Enabled = False
            PvAnglePoint5Map2.Enabled = False
            PvAnglePoint6Map2.Enabled = False
            PvAnglePoint7Map2.Enabled = False
            PvAnglePoint8Map2.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' The same rule as the map 2 handler, applied to map 3's controls. A count of k enables points
    ''' 3 to k and disables k+1 to 8 in both the RPM and angle rows. Values outside 2 to 8 leave
    ''' every control unchanged. Points 1 and 2 are never changed.
    ''' </summary>
    Private Sub NrPvPoints3_ValueChanged(sender As Object, e As EventArgs) Handles NrPvPoints3.ValueChanged
        If NrPvPoints3.Value = 8 Then
            PvRpmPoint3Map3.Enabled = True
            PvRpmPoint4Map3.Enabled = True
            PvRpmPoint5Map3.Enabled = True
            PvRpmPoint6Map3.Enabled = True
            PvRpmPoint7Map3.Enabled = True
            PvRpmPoint8Map3.Enabled = True

            PvAnglePoint3Map3.Enabled = True
            PvAnglePoint4Map3.Enabled = True
            PvAnglePoint5Map3.Enabled = True
            PvAnglePoint6Map3.Enabled = True
            PvAnglePoint7Map3.Enabled = True
            PvAnglePoint8Map3.Enabled = True
        End If

        ' Seven points: only point 8 of map 3 is disabled.
        If NrPvPoints3.Value = 7 Then
            PvRpmPoint3Map3.Enabled = True
            PvRpmPoint4Map3.Enabled = True
            PvRpmPoint5Map3.Enabled = True
            PvRpmPoint6Map3.Enabled = True
            PvRpmPoint7Map3.Enabled = True
            PvRpmPoint8Map3.Enabled = False

            PvAnglePoint3Map3.Enabled = True
            PvAnglePoint4Map3.Enabled = True
            PvAnglePoint5Map3.Enabled = True
            PvAnglePoint6Map3.Enabled = True
            PvAnglePoint7Map3.Enabled = True
            PvAnglePoint8Map3.Enabled = False
        End If

        ' Six points: for example, coming from 4, this re-enables points 5 and 6 while 7 and 8
        ' stay off.
        If NrPvPoints3.Value = 6 Then
            PvRpmPoint3Map3.Enabled = True
            PvRpmPoint4Map3.Enabled = True
            PvRpmPoint5Map3.Enabled = True
            PvRpmPoint6Map3.Enabled = True
            PvRpmPoint7Map3.Enabled = False
            PvRpmPoint8Map3.Enabled = False

            PvAnglePoint3Map3.Enabled = True
            PvAnglePoint4Map3.Enabled = True
            PvAnglePoint5Map3.Enabled = True
            PvAnglePoint6Map3.Enabled = True
            PvAnglePoint7Map3.Enabled = False
            PvAnglePoint8Map3.Enabled = False
        End If

        ' Five points: 3 to 5 are on and 6 to 8 are off in both rows.
        If NrPvPoints3.Value = 5 Then
            PvRpmPoint3Map3.Enabled = True
            PvRpmPoint4Map3.Enabled = True
            PvRpmPoint5Map3.Enabled = True
            PvRpmPoint6Map3.Enabled = False
            PvRpmPoint7Map3.Enabled = False
            PvRpmPoint8Map3.Enabled = False

            PvAnglePoint3Map3.Enabled = True
            PvAnglePoint4Map3.Enabled = True
            PvAnglePoint5Map3.Enabled = True
            PvAnglePoint6Map3.Enabled = False
            PvAnglePoint7Map3.Enabled = False
            PvAnglePoint8Map3.Enabled = False
        End If

        ' Four points: only 3 and 4 stay enabled beyond the fixed pair.
        If NrPvPoints3.Value = 4 Then
            PvRpmPoint3Map3.Enabled = True
            PvRpmPoint4Map3.Enabled = True
            PvRpmPoint5Map3.Enabled = False
            PvRpmPoint6Map3.Enabled = False
            PvRpmPoint7Map3.Enabled = False
            PvRpmPoint8Map3.Enabled = False

            PvAnglePoint3Map3.Enabled = True
            PvAnglePoint4Map3.Enabled = True
            PvAnglePoint5Map3.Enabled = False
            PvAnglePoint6Map3.Enabled = False
            PvAnglePoint7Map3.Enabled = False
            PvAnglePoint8Map3.Enabled = False
        End If

        ' Three points: only point 3 stays enabled beyond the fixed pair.
        If NrPvPoints3.Value = 3 Then
            PvRpmPoint3Map3.Enabled = True
            PvRpmPoint4Map3.Enabled = False
            PvRpmPoint5Map3.Enabled = False
            PvRpmPoint6Map3.Enabled = False
            PvRpmPoint7Map3.Enabled = False
            PvRpmPoint8Map3.Enabled = False

            PvAnglePoint3Map3.Enabled = True
            PvAnglePoint4Map3.Enabled = False
            PvAnglePoint5Map3.Enabled = False
            PvAnglePoint6Map3.Enabled = False
            PvAnglePoint7Map3.Enabled = False
            PvAnglePoint8Map3.Enabled = False
        End If

        ' Two points: every control from point 3 to 8 of map 3 is disabled.
        If NrPvPoints3.Value = 2 Then
            PvRpmPoint3Map3.Enabled = False
            PvRpmPoint4Map3.Enabled = False
            PvRpmPoint5Map3.Enabled = False
            PvRpmPoint6Map3.Enabled = False
            PvRpmPoint7Map3.Enabled = False
            PvRpmPoint8Map3.Enabled = False

            PvAnglePoint3Map3.Enabled = False
            PvAnglePoint4Map3.Enabled = False
            PvAnglePoint5Map3.Enabled = False
            PvAnglePoint6Map3.Enabled = False
            PvAnglePoint7Map3.Enabled = False
            PvAnglePoint8Map3.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' The same count-to-enabled mapping for map 4. Any edit to the pattern must also be made in
    ''' the handlers for maps 2, 3 and 5, or the maps will stop behaving alike.
    ''' </summary>
    Private Sub NrPvPoints4_ValueChanged(sender As Object, e As EventArgs) Handles NrPvPoints4.ValueChanged
        If NrPvPoints4.Value = 8 Then
            PvRpmPoint3Map4.Enabled = True
            PvRpmPoint4Map4.Enabled = True
            PvRpmPoint5Map4.Enabled = True
            PvRpmPoint6Map4.Enabled = True
            PvRpmPoint7Map4.Enabled = True
            PvRpmPoint8Map4.Enabled = True

            PvAnglePoint3Map4.Enabled = True
            PvAnglePoint4Map4.Enabled = True
            PvAnglePoint5Map4.Enabled = True
            PvAnglePoint6Map4.Enabled = True
            PvAnglePoint7Map4.Enabled = True
            PvAnglePoint8Map4.Enabled = True
        End If

        ' Seven points: point 8 of map 4 is the only one switched off.
        If NrPvPoints4.Value = 7 Then
            PvRpmPoint3Map4.Enabled = True
            PvRpmPoint4Map4.Enabled = True
            PvRpmPoint5Map4.Enabled = True
            PvRpmPoint6Map4.Enabled = True
            PvRpmPoint7Map4.Enabled = True
            PvRpmPoint8Map4.Enabled = False

            PvAnglePoint3Map4.Enabled = True
            PvAnglePoint4Map4.Enabled = True
            PvAnglePoint5Map4.Enabled = True
            PvAnglePoint6Map4.Enabled = True
            PvAnglePoint7Map4.Enabled = True
            PvAnglePoint8Map4.Enabled = False
        End If

        ' Six points: points 7 and 8 are disabled in both rows.
        If NrPvPoints4.Value = 6 Then
            PvRpmPoint3Map4.Enabled = True
            PvRpmPoint4Map4.Enabled = True
            PvRpmPoint5Map4.Enabled = True
            PvRpmPoint6Map4.Enabled = True
            PvRpmPoint7Map4.Enabled = False
            PvRpmPoint8Map4.Enabled = False

            PvAnglePoint3Map4.Enabled = True
            PvAnglePoint4Map4.Enabled = True
            PvAnglePoint5Map4.Enabled = True
            PvAnglePoint6Map4.Enabled = True
            PvAnglePoint7Map4.Enabled = False
            PvAnglePoint8Map4.Enabled = False
        End If

        ' Five points: points 6 to 8 are disabled.
        If NrPvPoints4.Value = 5 Then
            PvRpmPoint3Map4.Enabled = True
            PvRpmPoint4Map4.Enabled = True
            PvRpmPoint5Map4.Enabled = True
            PvRpmPoint6Map4.Enabled = False
            PvRpmPoint7Map4.Enabled = False
            PvRpmPoint8Map4.Enabled = False

            PvAnglePoint3Map4.Enabled = True
            PvAnglePoint4Map4.Enabled = True
            PvAnglePoint5Map4.Enabled = True
            PvAnglePoint6Map4.Enabled = False
            PvAnglePoint7Map4.Enabled = False
            PvAnglePoint8Map4.Enabled = False
        End If

        ' Four points: points 5 to 8 are disabled.
        If NrPvPoints4.Value = 4 Then
            PvRpmPoint3Map4.Enabled = True
            PvRpmPoint4Map4.Enabled = True
            PvRpmPoint5Map4.Enabled = False
            PvRpmPoint6Map4.Enabled = False
            PvRpmPoint7Map4.Enabled = False
            PvRpmPoint8Map4.Enabled = False

            PvAnglePoint3Map4.Enabled = True
            PvAnglePoint4Map4.Enabled = True
            PvAnglePoint5Map4.Enabled = False
            PvAnglePoint6Map4.Enabled = False
            PvAnglePoint7Map4.Enabled = False
            PvAnglePoint8Map4.Enabled = False
        End If

        ' Three points: points 4 to 8 are disabled.
        If NrPvPoints4.Value = 3 Then
            PvRpmPoint3Map4.Enabled = True
            PvRpmPoint4Map4.Enabled = False
            PvRpmPoint5Map4.Enabled = False
            PvRpmPoint6Map4.Enabled = False
            PvRpmPoint7Map4.Enabled = False
            PvRpmPoint8Map4.Enabled = False

            PvAnglePoint3Map4.Enabled = True
            PvAnglePoint4Map4.Enabled = False
            PvAnglePoint5Map4.Enabled = False
            PvAnglePoint6Map4.Enabled = False
            PvAnglePoint7Map4.Enabled = False
            PvAnglePoint8Map4.Enabled = False
        End If

        ' Two points: points 3 to 8 are all disabled, leaving only the untouched points 1 and 2.
        If NrPvPoints4.Value = 2 Then
            PvRpmPoint3Map4.Enabled = False
            PvRpmPoint4Map4.Enabled = False
            PvRpmPoint5Map4.Enabled = False
            PvRpmPoint6Map4.Enabled = False
            PvRpmPoint7Map4.Enabled = False
            PvRpmPoint8Map4.Enabled = False


            PvAnglePoint3Map4.Enabled = False
            PvAnglePoint4Map4.Enabled = False
            PvAnglePoint5Map4.Enabled = False
            PvAnglePoint6Map4.Enabled = False
            PvAnglePoint7Map4.Enabled = False
            PvAnglePoint8Map4.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The same mapping for map 5. A count of k enables points 3 to k and disables the rest up to
    ''' 8, while values outside 2 to 8 change nothing.
    ''' </summary>
    Private Sub NrPvPoints5_ValueChanged(sender As Object, e As EventArgs) Handles NrPvPoints5.ValueChanged
        If NrPvPoints5.Value = 8 Then
            PvRpmPoint3Map5.Enabled = True
            PvRpmPoint4Map5.Enabled = True
            PvRpmPoint5Map5.Enabled = True
            PvRpmPoint6Map5.Enabled = True
            PvRpmPoint7Map5.Enabled = True
            PvRpmPoint8Map5.Enabled = True

            PvAnglePoint3Map5.Enabled = True
            PvAnglePoint4Map5.Enabled = True
            PvAnglePoint5Map5.Enabled = True
            PvAnglePoint6Map5.Enabled = True
            PvAnglePoint7Map5.Enabled = True
            PvAnglePoint8Map5.Enabled = True

        End If

        ' Seven points: only point 8 of map 5 is disabled.
        If NrPvPoints5.Value = 7 Then
            PvRpmPoint3Map5.Enabled = True
            PvRpmPoint4Map5.Enabled = True
            PvRpmPoint5Map5.Enabled = True
            PvRpmPoint6Map5.Enabled = True
            PvRpmPoint7Map5.Enabled = True
            PvRpmPoint8Map5.Enabled = False


            PvAnglePoint3Map5.Enabled = True
            PvAnglePoint4Map5.Enabled = True
            PvAnglePoint5Map5.Enabled = True
            PvAnglePoint6Map5.Enabled = True
            PvAnglePoint7Map5.Enabled = True
            PvAnglePoint8Map5.Enabled = False
        End If

        ' Six points: points 7 and 8 are disabled.
        If NrPvPoints5.Value = 6 Then
            PvRpmPoint3Map5.Enabled = True
            PvRpmPoint4Map5.Enabled = True
            PvRpmPoint5Map5.Enabled = True
            PvRpmPoint6Map5.Enabled = True
            PvRpmPoint7Map5.Enabled = False
            PvRpmPoint8Map5.Enabled = False


            PvAnglePoint3Map5.Enabled = True
            PvAnglePoint4Map5.Enabled = True
            PvAnglePoint5Map5.Enabled = True
            PvAnglePoint6Map5.Enabled = True
            PvAnglePoint7Map5.Enabled = False
            PvAnglePoint8Map5.Enabled = False
        End If

        ' Five points: points 6 to 8 are disabled.
        If NrPvPoints5.Value = 5 Then
            PvRpmPoint3Map5.Enabled = True
            PvRpmPoint4Map5.Enabled = True
            PvRpmPoint5Map5.Enabled = True
            PvRpmPoint6Map5.Enabled = False
            PvRpmPoint7Map5.Enabled = False
            PvRpmPoint8Map5.Enabled = False


            PvAnglePoint3Map5.Enabled = True
            PvAnglePoint4Map5.Enabled = True
            PvAnglePoint5Map5.Enabled = True
            PvAnglePoint6Map5.Enabled = False
            PvAnglePoint7Map5.Enabled = False
            PvAnglePoint8Map5.Enabled = False
        End If

        ' Four points: points 5 to 8 are disabled.
        If NrPvPoints5.Value = 4 Then
            PvRpmPoint3Map5.Enabled = True
            PvRpmPoint4Map5.Enabled = True
            PvRpmPoint5Map5.Enabled = False
            PvRpmPoint6Map5.Enabled = False
            PvRpmPoint7Map5.Enabled = False
            PvRpmPoint8Map5.Enabled = False


            PvAnglePoint3Map5.Enabled = True
            PvAnglePoint4Map5.Enabled = True
            PvAnglePoint5Map5.Enabled = False
            PvAnglePoint6Map5.Enabled = False
            PvAnglePoint7Map5.Enabled = False
            PvAnglePoint8Map5.Enabled = False
        End If

        ' Three points: points 4 to 8 are disabled.
        If NrPvPoints5.Value = 3 Then
            PvRpmPoint3Map5.Enabled = True
            PvRpmPoint4Map5.Enabled = False
            PvRpmPoint5Map5.Enabled = False
            PvRpmPoint6Map5.Enabled = False
            PvRpmPoint7Map5.Enabled = False
            PvRpmPoint8Map5.Enabled = False


            PvAnglePoint3Map5.Enabled = True
            PvAnglePoint4Map5.Enabled = False
            PvAnglePoint5Map5.Enabled = False
            PvAnglePoint6Map5.Enabled = False
            PvAnglePoint7Map5.Enabled = False
            PvAnglePoint8Map5.Enabled = False
        End If

        ' Two points: points 3 to 8 of map 5 are all disabled.
        If NrPvPoints5.Value = 2 Then
            PvRpmPoint3Map5.Enabled = False
            PvRpmPoint4Map5.Enabled = False
            PvRpmPoint5Map5.Enabled = False
            PvRpmPoint6Map5.Enabled = False
            PvRpmPoint7Map5.Enabled = False
            PvRpmPoint8Map5.Enabled = False


            PvAnglePoint3Map5.Enabled = False
            PvAnglePoint4Map5.Enabled = False
            PvAnglePoint5Map5.Enabled = False
            PvAnglePoint6Map5.Enabled = False
            PvAnglePoint7Map5.Enabled = False
            PvAnglePoint8Map5.Enabled = False
        End If
    End Sub

    Private Sub ButtonTestPvClose_Click(sender As Object, e As EventArgs)
        FormPvClose.Show()
    End Sub

    Private Sub ButtonTestPvOpen_Click(sender As Object, e As EventArgs)
        FormPvOpen.Show()
    End Sub

    ''' <summary>
    ''' Shifts the whole ignition curve of map 1 up by 0.1. Each of the ten points reads its own
    ''' value, so their order does not matter and the shape of the curve is kept. For example,
    ''' points at 10.0 and 12.5 become 10.1 and 12.6. Repeated clicks add up, since each click
    ''' starts from the current values.
    ''' </summary>
    Private Sub ButtonPlusIgn1_Click(sender As Object, e As EventArgs) Handles ButtonPlusIgn1.Click
        ' The value is converted to Double, 0.1 is added, and the result is written back through
        ' Text rather than Value. CStr formats it with the current culture's decimal separator.
        ' The Double sum can carry binary rounding error (0.2 + 0.1 is not exactly 0.3 as a
        ' Double), so the text produced depends on how CStr formats that result.
        IgnAnglePoint1Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint1Map1.Value) + 0.1)
        IgnAnglePoint2Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint2Map1.Value) + 0.1)
        IgnAnglePoint3Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint3Map1.Value) + 0.1)
        IgnAnglePoint4Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint4Map1.Value) + 0.1)
        IgnAnglePoint5Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint5Map1.Value) + 0.1)
        IgnAnglePoint6Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint6Map1.Value) + 0.1)
        IgnAnglePoint7Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint7Map1.Value) + 0.1)
        IgnAnglePoint8Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint8Map1.Value) + 0.1)
        IgnAnglePoint9Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint9Map1.Value) + 0.1)
        IgnAnglePoint10Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint10Map1.Value) + 0.1)
    End Sub

    ''' <summary>
    ''' Shifts all ten angle points of map 1 down by 0.1, the mirror of the plus button. No lower
    ''' bound is checked here, so 0.0 becomes -0.1. A plus click followed by a minus click returns
    ''' to the start only if rounding in the two Double steps cancels out.
    ''' </summary>
    Private Sub ButtonMinusIgn1_Click(sender As Object, e As EventArgs) Handles ButtonMinusIgn1.Click
        ' Uses the same read, convert and write-as-text path as the plus handler, so the same
        ' rounding and culture formatting apply.
        IgnAnglePoint1Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint1Map1.Value) - 0.1)
        IgnAnglePoint2Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint2Map1.Value) - 0.1)
        IgnAnglePoint3Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint3Map1.Value) - 0.1)
        IgnAnglePoint4Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint4Map1.Value) - 0.1)
        IgnAnglePoint5Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint5Map1.Value) - 0.1)
        IgnAnglePoint6Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint6Map1.Value) - 0.1)
        IgnAnglePoint7Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint7Map1.Value) - 0.1)
        IgnAnglePoint8Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint8Map1.Value) - 0.1)
        IgnAnglePoint9Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint9Map1.Value) - 0.1)
        IgnAnglePoint10Map1.Text = CStr(Convert.ToDouble(IgnAnglePoint10Map1.Value) - 0.1)
    End Sub
    ''' <summary>
    ''' The plus shift for map 2. It has the same per-point logic as map 1 but only touches
    ''' IgnAnglePoint1Map2 through IgnAnglePoint10Map2, so map 1 is left unchanged.
    ''' </summary>
    Private Sub ButtonPlusIgn2_Click(sender As Object, e As EventArgs) Handles ButtonPlusIgn2.Click
        IgnAnglePoint1Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint1Map2.Value) + 0.1)
        IgnAnglePoint2Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint2Map2.Value) + 0.1)
        IgnAnglePoint3Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint3Map2.Value) + 0.1)
        IgnAnglePoint4Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint4Map2.Value) + 0.1)
        IgnAnglePoint5Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint5Map2.Value) + 0.1)
        IgnAnglePoint6Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint6Map2.Value) + 0.1)
        IgnAnglePoint7Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint7Map2.Value) + 0.1)
        IgnAnglePoint8Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint8Map2.Value) + 0.1)
        IgnAnglePoint9Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint9Map2.Value) + 0.1)
        IgnAnglePoint10Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint10Map2.Value) + 0.1)
    End Sub

    ''' <summary>
    ''' The minus shift for map 2. Each of its ten points loses 0.1 independently; for example, 15.0
    ''' becomes 14.9.
    ''' </summary>
    Private Sub ButtonMinusIgn2_Click(sender As Object, e As EventArgs) Handles ButtonMinusIgn2.Click
        IgnAnglePoint1Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint1Map2.Value) - 0.1)
        IgnAnglePoint2Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint2Map2.Value) - 0.1)
        IgnAnglePoint3Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint3Map2.Value) - 0.1)
        IgnAnglePoint4Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint4Map2.Value) - 0.1)
        IgnAnglePoint5Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint5Map2.Value) - 0.1)
        IgnAnglePoint6Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint6Map2.Value) - 0.1)
        IgnAnglePoint7Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint7Map2.Value) - 0.1)
        IgnAnglePoint8Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint8Map2.Value) - 0.1)
        IgnAnglePoint9Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint9Map2.Value) - 0.1)
        IgnAnglePoint10Map2.Text = CStr(Convert.ToDouble(IgnAnglePoint10Map2.Value) - 0.1)
    End Sub

    ''' <summary>
    ''' This is the handler wired to ButtonTestPvClose through Handles. It displays FormPvClose and
    ''' returns without waiting for that window.
    ''' </summary>
    Private Sub ButtonTestPvClose_Click_1(sender As Object, e As EventArgs) Handles ButtonTestPvClose.Click
        FormPvClose.Show()
    End Sub

    ''' <summary>
    ''' This is the handler wired to ButtonTestPvOpen through Handles. It displays FormPvOpen in the
    ''' same way as the close-test button.
    ''' </summary>
    Private Sub ButtonTestPvOpen_Click_1(sender As Object, e As EventArgs) Handles ButtonTestPvOpen.Click
        FormPvOpen.Show()
    End Sub
End Class
