''' <summary>
''' Shared state for the _pcdi10v and _pcdi10 routines. The text form (avrDataString) and the byte
''' form (dataArray) are written and read by separate subs. Every line key, value count and byte
''' index must therefore match between the writer and the reader of each form.
''' </summary>
Module Controller_mod
    Public avrEepDataString As String
    ''' <summary>
    ''' The text form of the settings is one line per key, "NN: value value ... &lt;tag&gt;", each
    ''' ending in CrLf, with key "00:" first and carrying no values. Readers find each value through
    ''' GetDataPosition with the key and the value's index on that line.
    ''' </summary>
    Public avrDataString As String
    ''' <summary>
    ''' dataArray(2048) declares indexes 0 to 2048, so it holds 2049 bytes. The conversion subs here
    ''' fill only the leading dataArraySize bytes: 215 for the _pcdi10V layout and 106 for the
    ''' _pcdi10 layout. Nothing here clears the bytes past that count, so they keep whatever an
    ''' earlier call wrote.
    ''' </summary>
    Public dataArray(2048) As Byte
    ''' <summary>
    ''' Set by ConvertAvrStringToEepData_* as a byte count, not a last index: 215 means indexes
    ''' 0..214.
    ''' </summary>
    Public dataArraySize As UInt32

    '*************************************************************************
    Public Function ConvertAvrEepDataToString_pcdi10v(ByVal StringIn As String) As String
        'only one product
        Dim StaticAngle_Dec As String
        Dim RevLimit_Dec As String
        Dim DelayComp_Dec As String
        Dim PulsesPerRev_Dec As String
        Dim Ign_map_nr_Dec As String
        Dim Ign_Angle_1_1_Dec As String
        Dim Ign_Angle_1_2_Dec As String
        Dim Ign_Angle_1_3_Dec As String
        Dim Ign_Angle_1_4_Dec As String
        Dim Ign_Angle_1_5_Dec As String
        Dim Ign_Angle_1_6_Dec As String
        Dim Ign_Angle_1_7_Dec As String
        Dim Ign_Angle_1_8_Dec As String
        Dim Ign_Angle_1_9_Dec As String
        Dim Ign_Angle_1_10_Dec As String
        Dim Ign_Angle_2_1_Dec As String
        Dim Ign_Angle_2_2_Dec As String
        Dim Ign_Angle_2_3_Dec As String
        Dim Ign_Angle_2_4_Dec As String
        Dim Ign_Angle_2_5_Dec As String
        Dim Ign_Angle_2_6_Dec As String
        Dim Ign_Angle_2_7_Dec As String
        Dim Ign_Angle_2_8_Dec As String
        Dim Ign_Angle_2_9_Dec As String
        Dim Ign_Angle_2_10_Dec As String
        Dim Ign_rpm_1_1_Dec As String
        Dim Ign_rpm_1_2_Dec As String
        Dim Ign_rpm_1_3_Dec As String
        Dim Ign_rpm_1_4_Dec As String
        Dim Ign_rpm_1_5_Dec As String
        Dim Ign_rpm_1_6_Dec As String
        Dim Ign_rpm_1_7_Dec As String
        Dim Ign_rpm_1_8_Dec As String
        Dim Ign_rpm_1_9_Dec As String
        Dim Ign_rpm_1_10_Dec As String
        Dim Ign_rpm_2_1_Dec As String
        Dim Ign_rpm_2_2_Dec As String
        Dim Ign_rpm_2_3_Dec As String
        Dim Ign_rpm_2_4_Dec As String
        Dim Ign_rpm_2_5_Dec As String
        Dim Ign_rpm_2_6_Dec As String
        Dim Ign_rpm_2_7_Dec As String
        Dim Ign_rpm_2_8_Dec As String
        Dim Ign_rpm_2_9_Dec As String
        Dim Ign_rpm_2_10_Dec As String
        Dim Nr_ign_points_1_Dec As String
        Dim Nr_ign_points_2_Dec As String
        Dim Shift_light_Dec As String
        Dim Shift_kill_time_Dec As String
        Dim Ign_switch_Dec As String
        Dim Advance_Dec As String
        Dim Pv_setting_nr_1_Dec As String
        Dim Pv_close_Dec As String
        Dim Pv_open_Dec As String
        Dim Pv_deviation_Dec As String
        Dim Pv_test_Dec As String
        Dim Nr_pv_points_1_Dec As String
        Dim Nr_pv_points_2_Dec As String
        Dim Nr_pv_points_3_Dec As String
        Dim Nr_pv_points_4_Dec As String
        Dim Nr_pv_points_5_Dec As String
        Dim Pv_angle_1_1_Dec As String
        Dim Pv_angle_1_2_Dec As String
        Dim Pv_angle_1_3_Dec As String
        Dim Pv_angle_1_4_Dec As String
        Dim Pv_angle_1_5_Dec As String
        Dim Pv_angle_1_6_Dec As String
        Dim Pv_angle_1_7_Dec As String
        Dim Pv_angle_1_8_Dec As String
        Dim Pv_angle_2_1_Dec As String
        Dim Pv_angle_2_2_Dec As String
        Dim Pv_angle_2_3_Dec As String
        Dim Pv_angle_2_4_Dec As String
        Dim Pv_angle_2_5_Dec As String
        Dim Pv_angle_2_6_Dec As String
        Dim Pv_angle_2_7_Dec As String
        Dim Pv_angle_2_8_Dec As String
        Dim Pv_angle_3_1_Dec As String
        Dim Pv_angle_3_2_Dec As String
        Dim Pv_angle_3_3_Dec As String
        Dim Pv_angle_3_4_Dec As String
        Dim Pv_angle_3_5_Dec As String
        Dim Pv_angle_3_6_Dec As String
        Dim Pv_angle_3_7_Dec As String
        Dim Pv_angle_3_8_Dec As String
        Dim Pv_angle_4_1_Dec As String
        Dim Pv_angle_4_2_Dec As String
        Dim Pv_angle_4_3_Dec As String
        Dim Pv_angle_4_4_Dec As String
        Dim Pv_angle_4_5_Dec As String
        Dim Pv_angle_4_6_Dec As String
        Dim Pv_angle_4_7_Dec As String
        Dim Pv_angle_4_8_Dec As String
        Dim Pv_angle_5_1_Dec As String
        Dim Pv_angle_5_2_Dec As String
        Dim Pv_angle_5_3_Dec As String
        Dim Pv_angle_5_4_Dec As String
        Dim Pv_angle_5_5_Dec As String
        Dim Pv_angle_5_6_Dec As String
        Dim Pv_angle_5_7_Dec As String
        Dim Pv_angle_5_8_Dec As String
        Dim Pv_rpm_1_1_Dec As String
        Dim Pv_rpm_1_2_Dec As String
        Dim Pv_rpm_1_3_Dec As String
        Dim Pv_rpm_1_4_Dec As String
        Dim Pv_rpm_1_5_Dec As String
        Dim Pv_rpm_1_6_Dec As String
        Dim Pv_rpm_1_7_Dec As String
        Dim Pv_rpm_1_8_Dec As String
        Dim Pv_rpm_2_1_Dec As String
        Dim Pv_rpm_2_2_Dec As String
        Dim Pv_rpm_2_3_Dec As String
        Dim Pv_rpm_2_4_Dec As String
        Dim Pv_rpm_2_5_Dec As String
        Dim Pv_rpm_2_6_Dec As String
        Dim Pv_rpm_2_7_Dec As String
        Dim Pv_rpm_2_8_Dec As String
        Dim Pv_rpm_3_1_Dec As String
        Dim Pv_rpm_3_2_Dec As String
        Dim Pv_rpm_3_3_Dec As String
        Dim Pv_rpm_3_4_Dec As String
        Dim Pv_rpm_3_5_Dec As String
        Dim Pv_rpm_3_6_Dec As String
        Dim Pv_rpm_3_7_Dec As String
        Dim Pv_rpm_3_8_Dec As String
        Dim Pv_rpm_4_1_Dec As String
        Dim Pv_rpm_4_2_Dec As String
        Dim Pv_rpm_4_3_Dec As String
        Dim Pv_rpm_4_4_Dec As String
        Dim Pv_rpm_4_5_Dec As String
        Dim Pv_rpm_4_6_Dec As String
        Dim Pv_rpm_4_7_Dec As String
        Dim Pv_rpm_4_8_Dec As String
        Dim Pv_rpm_5_1_Dec As String
        Dim Pv_rpm_5_2_Dec As String
        Dim Pv_rpm_5_3_Dec As String
        Dim Pv_rpm_5_4_Dec As String
        Dim Pv_rpm_5_5_Dec As String
        Dim Pv_rpm_5_6_Dec As String
        Dim Pv_rpm_5_7_Dec As String
        Dim Pv_rpm_5_8_Dec As String
        Dim Out As String 'uitgang

        ' Builds the keyed text one CrLf-terminated line at a time, keys 00 to 22 in fixed order.
        ' StringIn is read only at fixed offsets, two characters per byte, and character c
        ' corresponds to dataArray index c / 2 + 2. For example, character 0 is dataArray 2,
        ' character 52 is dataArray 28 and character 346 is dataArray 175. The last field read
        ' ends at character 425, so StringIn needs at least 426 characters or Substring throws
        ' ArgumentOutOfRangeException. A Nothing StringIn throws NullReferenceException at its
        ' first Substring.
        Out = "00: " & vbCrLf

        '*********************************************
        '27x8=216 + 34 = 250 bytes
        Out = Out & "01: " & AvrDeviceVerTxt _
                  & " <device ver>" & vbCrLf

        ' Keys 01 to 04 are copied from AvrDeviceVerTxt, AvrBootVer, AvrSoftwareVer and
        ' AvrDataVer, not decoded from StringIn. StringIn begins at dataArray 2, so the two
        ' data-version bytes at dataArray 0 and 1 never pass through this function. The 04 line
        ' shows whatever AvrDataVer holds, and ConvertAvrStringToEepData_pcdi10V rebuilds bytes 0
        ' and 1 from that text alone.
        Out = Out & "02: " & AvrBootVer _
                  & " <boot ver>" & vbCrLf

        Out = Out & "03: " & AvrSoftwareVer _
                  & " <software ver>" & vbCrLf

        Out = Out & "04: " & AvrDataVer _
                   & " <data ver>" & vbCrLf

        ' This 16-bit field is in tenths of a degree, so a stored 125 gives "12.5". The Double
        ' result becomes a String through the current culture, so the decimal separator follows
        ' the machine's settings. CDbl on the write side parses it back under that same culture.
        StaticAngle_Dec = Convert16StrToDec(StringIn.Substring(0, 4)) / 10
        Out = Out & "05: " & StaticAngle_Dec _
                  & " <static angle>" & vbCrLf

        ' One byte at dataArray 4, in hundreds of rpm, so a stored 120 is shown as 12000. Every
        ' value produced here is a whole multiple of 100, so the divide by 100 on the write side
        ' is exact for this text. Only a value later edited to something like 12050 is rounded
        ' there.
        RevLimit_Dec = ConvertStrToDec(StringIn.Substring(4, 2)) * 100
        Out = Out & "06: " & RevLimit_Dec _
                  & " <rev limit>" & vbCrLf

        ' One byte at dataArray 5, shown as ten times its stored value. Every shown value is a
        ' multiple of 10, so text from this function returns to the same byte when the write side
        ' divides by 10. A stored 255 is shown as 2550.
        DelayComp_Dec = ConvertStrToDec(StringIn.Substring(6, 2)) * 10
        Out = Out & "07: " & DelayComp_Dec _
                  & " <delay comp>" & vbCrLf

        ' Pulses per revolution (dataArray 6, characters 8..9) and the map number (dataArray 7,
        ' characters 10..11) are shown unscaled. The write side therefore assigns their text
        ' straight back to a Byte with no arithmetic.
        PulsesPerRev_Dec = ConvertStrToDec(StringIn.Substring(8, 2))
        Out = Out & "08: " & PulsesPerRev_Dec _
                  & " <pulse per rev>" & vbCrLf

        Ign_map_nr_Dec = ConvertStrToDec(StringIn.Substring(10, 2))
        Out = Out & "09: " & Ign_map_nr_Dec _
                  & " <ign setting nr>" & vbCrLf

        '*********************************************
        Ign_Angle_1_1_Dec = Convert16StrToDec(StringIn.Substring(52, 4)) / 10
        ' Characters 12..51 (dataArray 8..27) are not read. Ten 16-bit points per map follow, in
        ' tenths of a degree: characters 52..91 hold map 1 and 92..131 hold map 2, with no gap
        ' between them.
        Ign_Angle_1_2_Dec = Convert16StrToDec(StringIn.Substring(56, 4)) / 10
        ' Point n of map 1 (n from 1 to 10) is read from characters 52 + 4(n − 1) through 55 + 4(n
        ' − 1), which is dataArray 28 + 2(n − 1) and the byte after it. Point 10 starts at 88 and
        ' ends at 91, directly before map 2.
        Ign_Angle_1_3_Dec = Convert16StrToDec(StringIn.Substring(60, 4)) / 10
        Ign_Angle_1_4_Dec = Convert16StrToDec(StringIn.Substring(64, 4)) / 10
        Ign_Angle_1_5_Dec = Convert16StrToDec(StringIn.Substring(68, 4)) / 10
        Ign_Angle_1_6_Dec = Convert16StrToDec(StringIn.Substring(72, 4)) / 10
        Ign_Angle_1_7_Dec = Convert16StrToDec(StringIn.Substring(76, 4)) / 10
        Ign_Angle_1_8_Dec = Convert16StrToDec(StringIn.Substring(80, 4)) / 10
        Ign_Angle_1_9_Dec = Convert16StrToDec(StringIn.Substring(84, 4)) / 10
        Ign_Angle_1_10_Dec = Convert16StrToDec(StringIn.Substring(88, 4)) / 10
        ' Values on a line are separated by single spaces and followed by the tag. Readers fetch
        ' them by index, so this line must keep exactly ten values.
        Out = Out & "0a: " _
                  & Ign_Angle_1_1_Dec & " " _
                  & Ign_Angle_1_2_Dec & " " _
                  & Ign_Angle_1_3_Dec & " " _
                  & Ign_Angle_1_4_Dec & " " _
                  & Ign_Angle_1_5_Dec & " " _
                  & Ign_Angle_1_6_Dec & " " _
                  & Ign_Angle_1_7_Dec & " " _
                  & Ign_Angle_1_8_Dec & " " _
                  & Ign_Angle_1_9_Dec & " " _
                  & Ign_Angle_1_10_Dec _
                  & " <ign angle #1>" & vbCrLf

        ' Map 2 follows map 1 directly, 40 characters (20 bytes) later.
        Ign_Angle_2_1_Dec = Convert16StrToDec(StringIn.Substring(92, 4)) / 10
        Ign_Angle_2_2_Dec = Convert16StrToDec(StringIn.Substring(96, 4)) / 10
        Ign_Angle_2_3_Dec = Convert16StrToDec(StringIn.Substring(100, 4)) / 10
        Ign_Angle_2_4_Dec = Convert16StrToDec(StringIn.Substring(104, 4)) / 10
        Ign_Angle_2_5_Dec = Convert16StrToDec(StringIn.Substring(108, 4)) / 10
        Ign_Angle_2_6_Dec = Convert16StrToDec(StringIn.Substring(112, 4)) / 10
        Ign_Angle_2_7_Dec = Convert16StrToDec(StringIn.Substring(116, 4)) / 10
        Ign_Angle_2_8_Dec = Convert16StrToDec(StringIn.Substring(120, 4)) / 10
        Ign_Angle_2_9_Dec = Convert16StrToDec(StringIn.Substring(124, 4)) / 10
        Ign_Angle_2_10_Dec = Convert16StrToDec(StringIn.Substring(128, 4)) / 10
        ' All twenty angle values go through the same tenths division as the static angle, so a
        ' stored 5 shows as "0.5" and a stored 0 as "0". The width of each value varies from point
        ' to point. That is why every reader finds a value by its index on the line and a computed
        ' length, not by a fixed column.
        Out = Out & "0b: " _
                  & Ign_Angle_2_1_Dec & " " _
                  & Ign_Angle_2_2_Dec & " " _
                  & Ign_Angle_2_3_Dec & " " _
                  & Ign_Angle_2_4_Dec & " " _
                  & Ign_Angle_2_5_Dec & " " _
                  & Ign_Angle_2_6_Dec & " " _
                  & Ign_Angle_2_7_Dec & " " _
                  & Ign_Angle_2_8_Dec & " " _
                  & Ign_Angle_2_9_Dec & " " _
                  & Ign_Angle_2_10_Dec _
                  & " <ign angle #2>" & vbCrLf

        '*********************************************
        Ign_rpm_1_1_Dec = ConvertStrToDec(StringIn.Substring(152, 2))
        ' Row 0c is read from characters 152..171, which is dataArray 78..87. Each rpm field is
        ' one byte, not two as in the angle maps, so consecutive points are only two characters
        ' apart.
        Ign_rpm_1_2_Dec = ConvertStrToDec(StringIn.Substring(154, 2))
        Ign_rpm_1_3_Dec = ConvertStrToDec(StringIn.Substring(156, 2))
        Ign_rpm_1_4_Dec = ConvertStrToDec(StringIn.Substring(158, 2))
        Ign_rpm_1_5_Dec = ConvertStrToDec(StringIn.Substring(160, 2))
        Ign_rpm_1_6_Dec = ConvertStrToDec(StringIn.Substring(162, 2))
        Ign_rpm_1_7_Dec = ConvertStrToDec(StringIn.Substring(164, 2))
        Ign_rpm_1_8_Dec = ConvertStrToDec(StringIn.Substring(166, 2))
        Ign_rpm_1_9_Dec = ConvertStrToDec(StringIn.Substring(168, 2))
        Ign_rpm_1_10_Dec = ConvertStrToDec(StringIn.Substring(170, 2))
        ' Each byte is in hundreds of rpm and is widened by appending "00" as text rather than by
        ' multiplying. For example, 95 becomes "9500" and 0 becomes "000". Both parse back to the
        ' same number on the write side, where the rpm is divided by 100.
        Out = Out & "0c: " _
                  & Ign_rpm_1_1_Dec & "00 " _
                  & Ign_rpm_1_2_Dec & "00 " _
                  & Ign_rpm_1_3_Dec & "00 " _
                  & Ign_rpm_1_4_Dec & "00 " _
                  & Ign_rpm_1_5_Dec & "00 " _
                  & Ign_rpm_1_6_Dec & "00 " _
                  & Ign_rpm_1_7_Dec & "00 " _
                  & Ign_rpm_1_8_Dec & "00 " _
                  & Ign_rpm_1_9_Dec & "00 " _
                  & Ign_rpm_1_10_Dec & "00" _
                  & " <ign rev #1>" & vbCrLf

        ' Row 0d comes from characters 172..191, which is dataArray 88..97.
        Ign_rpm_2_1_Dec = ConvertStrToDec(StringIn.Substring(172, 2))
        Ign_rpm_2_2_Dec = ConvertStrToDec(StringIn.Substring(174, 2))
        Ign_rpm_2_3_Dec = ConvertStrToDec(StringIn.Substring(176, 2))
        Ign_rpm_2_4_Dec = ConvertStrToDec(StringIn.Substring(178, 2))
        Ign_rpm_2_5_Dec = ConvertStrToDec(StringIn.Substring(180, 2))
        Ign_rpm_2_6_Dec = ConvertStrToDec(StringIn.Substring(182, 2))
        Ign_rpm_2_7_Dec = ConvertStrToDec(StringIn.Substring(184, 2))
        Ign_rpm_2_8_Dec = ConvertStrToDec(StringIn.Substring(186, 2))
        Ign_rpm_2_9_Dec = ConvertStrToDec(StringIn.Substring(188, 2))
        Ign_rpm_2_10_Dec = ConvertStrToDec(StringIn.Substring(190, 2))
        ' Each rpm row holds ten values, the same count as each angle map. The write side and
        ' ShowDataString_pcdi10v both read exactly ten from this line by index.
        Out = Out & "0d: " _
                  & Ign_rpm_2_1_Dec & "00 " _
                  & Ign_rpm_2_2_Dec & "00 " _
                  & Ign_rpm_2_3_Dec & "00 " _
                  & Ign_rpm_2_4_Dec & "00 " _
                  & Ign_rpm_2_5_Dec & "00 " _
                  & Ign_rpm_2_6_Dec & "00 " _
                  & Ign_rpm_2_7_Dec & "00 " _
                  & Ign_rpm_2_8_Dec & "00 " _
                  & Ign_rpm_2_9_Dec & "00 " _
                  & Ign_rpm_2_10_Dec & "00" _
                  & " <ign rev #2>" & vbCrLf

        '*********************************************
        Nr_ign_points_1_Dec = ConvertStrToDec(StringIn.Substring(194, 2))
        ' Characters 192..193 (dataArray 98, a constant) are skipped between the rpm rows and the
        ' two point counts at 194..197.
        Nr_ign_points_2_Dec = ConvertStrToDec(StringIn.Substring(196, 2))
        ' Both counts are single unscaled bytes at dataArray 99 and 100 and share one line, so
        ' readers fetch them as indexes 0 and 1 of key 0e. A stored count outside 4..10 is shown
        ' as it is, even though EnablePoints handles only 4 to 10.
        Out = Out & "0e: " _
                  & Nr_ign_points_1_Dec & " " _
                  & Nr_ign_points_2_Dec _
                  & " <nr ign points>" & vbCrLf

        ' One byte in hundreds of rpm, so a stored 95 gives 9500.
        Shift_light_Dec = ConvertStrToDec(StringIn.Substring(198, 2)) * 100
        Out = Out & "0f: " & Shift_light_Dec _
                  & " <shift light>" & vbCrLf

        ' One byte in tens, so a stored 12 gives 120.
        Shift_kill_time_Dec = ConvertStrToDec(StringIn.Substring(200, 2)) * 10
        Out = Out & "10: " & Shift_kill_time_Dec _
                  & " <kill time>" & vbCrLf

        ' Shown later through CBool, so any nonzero byte reads as checked and CollectData writes
        ' it back as 1.
        Ign_switch_Dec = ConvertStrToDec(StringIn.Substring(202, 2))
        Out = Out & "11: " & Ign_switch_Dec _
                  & " <ign sw>" & vbCrLf

        ' Only two characters (204..205, dataArray 104) are read for the advance, through
        ' ConvertStrToSignedDec, in tenths of a degree. Characters 206..207 hold the other byte of
        ' the two-byte field and are passed over, and the next read starts at 208. On the write
        ' side the tenths are masked to 16 bits, so −2.5 is stored as bytes 231 and 255.
        Advance_Dec = ConvertStrToSignedDec(StringIn.Substring(204, 2)) / 10
        Out = Out & "12: " & Advance_Dec _
                  & " <advance>" & vbCrLf

        '*********************************************
        Pv_setting_nr_1_Dec = ConvertStrToDec(StringIn.Substring(208, 2))
        ' The PV keys start here. Only this layout has them; ConvertAvrEepDataToString_pcdi10
        ' stops after key 12. The PV setting number is one unscaled byte at dataArray 106, taken
        ' from characters 208..209 right after the two advance bytes.
        Out = Out & "13: " & Pv_setting_nr_1_Dec _
                  & " <pv setting nr>" & vbCrLf

        ' PV close and open are 16-bit and unscaled. The write side stores them through CInt, so
        ' only whole numbers survive a round trip.
        Pv_close_Dec = Convert16StrToDec(StringIn.Substring(210, 4))
        ' Characters 210..213 are dataArray 107..108. The field is not divided, so any 16-bit
        ' value up to 65535 appears on the line as a whole number and passes through CInt
        ' unchanged on the write side.
        Out = Out & "14: " & Pv_close_Dec _
                  & " <pv close>" & vbCrLf

        ' Characters 214..217, which is dataArray 109..110, directly after PV close.
        Pv_open_Dec = Convert16StrToDec(StringIn.Substring(214, 4))
        Out = Out & "15: " & Pv_open_Dec _
                  & " <pv open>" & vbCrLf

        ' Deviation and test are single unscaled bytes at dataArray 111 and 112.
        Pv_deviation_Dec = ConvertStrToDec(StringIn.Substring(218, 2))
        Out = Out & "16: " & Pv_deviation_Dec _
                  & " <pv deviation>" & vbCrLf

        Pv_test_Dec = ConvertStrToDec(StringIn.Substring(220, 2))
        Out = Out & "17: " & Pv_test_Dec _
                  & " <pv test>" & vbCrLf

        '*********************************************
        Nr_pv_points_1_Dec = ConvertStrToDec(StringIn.Substring(224, 2))
        ' Characters 222..223 (dataArray 113, a constant) are skipped before the five point counts
        ' at 224..233.
        Nr_pv_points_2_Dec = ConvertStrToDec(StringIn.Substring(226, 2))
        ' The five counts come from dataArray 114..118, one unscaled byte each, in the order in
        ' which the write side stores them.
        Nr_pv_points_3_Dec = ConvertStrToDec(StringIn.Substring(228, 2))
        Nr_pv_points_4_Dec = ConvertStrToDec(StringIn.Substring(230, 2))
        Nr_pv_points_5_Dec = ConvertStrToDec(StringIn.Substring(232, 2))
        ' Key 18 carries exactly five values, and both ShowDataString_pcdi10v and the write side
        ' read indexes 0 to 4 of it. Changing the count here means changing both readers to match.
        Out = Out & "18: " _
                  & Nr_pv_points_1_Dec & " " _
                  & Nr_pv_points_2_Dec & " " _
                  & Nr_pv_points_3_Dec & " " _
                  & Nr_pv_points_4_Dec & " " _
                  & Nr_pv_points_5_Dec _
                  & " <nr pv points>" & vbCrLf

        ' Characters 234..249 (dataArray 119..126, all constants) are skipped. The five angle maps
        ' of eight single bytes each start at character 250 and are shown unscaled.
        Pv_angle_1_1_Dec = ConvertStrToDec(StringIn.Substring(250, 2))
        ' Map 1 of the text is characters 250..265, which is dataArray 127..134. Each later map
        ' starts 16 characters (8 bytes) further on, with no gap between maps.
        Pv_angle_1_2_Dec = ConvertStrToDec(StringIn.Substring(252, 2))
        Pv_angle_1_3_Dec = ConvertStrToDec(StringIn.Substring(254, 2))
        Pv_angle_1_4_Dec = ConvertStrToDec(StringIn.Substring(256, 2))
        Pv_angle_1_5_Dec = ConvertStrToDec(StringIn.Substring(258, 2))
        Pv_angle_1_6_Dec = ConvertStrToDec(StringIn.Substring(260, 2))
        Pv_angle_1_7_Dec = ConvertStrToDec(StringIn.Substring(262, 2))
        Pv_angle_1_8_Dec = ConvertStrToDec(StringIn.Substring(264, 2))
        ' Each PV angle line holds exactly eight values, matching the For x = 0 To 7 loops that
        ' read it back in ShowDataString_pcdi10v and in ConvertAvrStringToEepData_pcdi10V.
        Out = Out & "19: " _
                  & Pv_angle_1_1_Dec & " " _
                  & Pv_angle_1_2_Dec & " " _
                  & Pv_angle_1_3_Dec & " " _
                  & Pv_angle_1_4_Dec & " " _
                  & Pv_angle_1_5_Dec & " " _
                  & Pv_angle_1_6_Dec & " " _
                  & Pv_angle_1_7_Dec & " " _
                  & Pv_angle_1_8_Dec _
                  & " <pv angle #1>" & vbCrLf

        ' Map 2 is characters 266..281, which is dataArray 135..142.
        Pv_angle_2_1_Dec = ConvertStrToDec(StringIn.Substring(266, 2))
        Pv_angle_2_2_Dec = ConvertStrToDec(StringIn.Substring(268, 2))
        Pv_angle_2_3_Dec = ConvertStrToDec(StringIn.Substring(270, 2))
        Pv_angle_2_4_Dec = ConvertStrToDec(StringIn.Substring(272, 2))
        Pv_angle_2_5_Dec = ConvertStrToDec(StringIn.Substring(274, 2))
        Pv_angle_2_6_Dec = ConvertStrToDec(StringIn.Substring(276, 2))
        Pv_angle_2_7_Dec = ConvertStrToDec(StringIn.Substring(278, 2))
        Pv_angle_2_8_Dec = ConvertStrToDec(StringIn.Substring(280, 2))
        Out = Out & "1a: " _
                  & Pv_angle_2_1_Dec & " " _
                  & Pv_angle_2_2_Dec & " " _
                  & Pv_angle_2_3_Dec & " " _
                  & Pv_angle_2_4_Dec & " " _
                  & Pv_angle_2_5_Dec & " " _
                  & Pv_angle_2_6_Dec & " " _
                  & Pv_angle_2_7_Dec & " " _
                  & Pv_angle_2_8_Dec _
                  & " <pv angle #2>" & vbCrLf

        ' Map 3 is characters 282..297, which is dataArray 143..150.
        Pv_angle_3_1_Dec = ConvertStrToDec(StringIn.Substring(282, 2))
        Pv_angle_3_2_Dec = ConvertStrToDec(StringIn.Substring(284, 2))
        Pv_angle_3_3_Dec = ConvertStrToDec(StringIn.Substring(286, 2))
        Pv_angle_3_4_Dec = ConvertStrToDec(StringIn.Substring(288, 2))
        Pv_angle_3_5_Dec = ConvertStrToDec(StringIn.Substring(290, 2))
        Pv_angle_3_6_Dec = ConvertStrToDec(StringIn.Substring(292, 2))
        Pv_angle_3_7_Dec = ConvertStrToDec(StringIn.Substring(294, 2))
        Pv_angle_3_8_Dec = ConvertStrToDec(StringIn.Substring(296, 2))
        Out = Out & "1b: " _
                  & Pv_angle_3_1_Dec & " " _
                  & Pv_angle_3_2_Dec & " " _
                  & Pv_angle_3_3_Dec & " " _
                  & Pv_angle_3_4_Dec & " " _
                  & Pv_angle_3_5_Dec & " " _
                  & Pv_angle_3_6_Dec & " " _
                  & Pv_angle_3_7_Dec & " " _
                  & Pv_angle_3_8_Dec _
                  & " <pv angle #3>" & vbCrLf

        ' Map 4 is characters 298..313, which is dataArray 151..158.
        Pv_angle_4_1_Dec = ConvertStrToDec(StringIn.Substring(298, 2))
        Pv_angle_4_2_Dec = ConvertStrToDec(StringIn.Substring(300, 2))
        Pv_angle_4_3_Dec = ConvertStrToDec(StringIn.Substring(302, 2))
        Pv_angle_4_4_Dec = ConvertStrToDec(StringIn.Substring(304, 2))
        Pv_angle_4_5_Dec = ConvertStrToDec(StringIn.Substring(306, 2))
        Pv_angle_4_6_Dec = ConvertStrToDec(StringIn.Substring(308, 2))
        Pv_angle_4_7_Dec = ConvertStrToDec(StringIn.Substring(310, 2))
        Pv_angle_4_8_Dec = ConvertStrToDec(StringIn.Substring(312, 2))
        Out = Out & "1c: " _
                  & Pv_angle_4_1_Dec & " " _
                  & Pv_angle_4_2_Dec & " " _
                  & Pv_angle_4_3_Dec & " " _
                  & Pv_angle_4_4_Dec & " " _
                  & Pv_angle_4_5_Dec & " " _
                  & Pv_angle_4_6_Dec & " " _
                  & Pv_angle_4_7_Dec & " " _
                  & Pv_angle_4_8_Dec _
                  & " <pv angle #4>" & vbCrLf

        ' Map 5 is characters 314..329, which is dataArray 159..166. It is the last PV angle map
        ' in the layout.
        Pv_angle_5_1_Dec = ConvertStrToDec(StringIn.Substring(314, 2))
        Pv_angle_5_2_Dec = ConvertStrToDec(StringIn.Substring(316, 2))
        Pv_angle_5_3_Dec = ConvertStrToDec(StringIn.Substring(318, 2))
        Pv_angle_5_4_Dec = ConvertStrToDec(StringIn.Substring(320, 2))
        Pv_angle_5_5_Dec = ConvertStrToDec(StringIn.Substring(322, 2))
        Pv_angle_5_6_Dec = ConvertStrToDec(StringIn.Substring(324, 2))
        Pv_angle_5_7_Dec = ConvertStrToDec(StringIn.Substring(326, 2))
        Pv_angle_5_8_Dec = ConvertStrToDec(StringIn.Substring(328, 2))
        Out = Out & "1d: " _
                  & Pv_angle_5_1_Dec & " " _
                  & Pv_angle_5_2_Dec & " " _
                  & Pv_angle_5_3_Dec & " " _
                  & Pv_angle_5_4_Dec & " " _
                  & Pv_angle_5_5_Dec & " " _
                  & Pv_angle_5_6_Dec & " " _
                  & Pv_angle_5_7_Dec & " " _
                  & Pv_angle_5_8_Dec _
                  & " <pv angle #5>" & vbCrLf

        '*********************************************
        Pv_rpm_1_1_Dec = ConvertStrToDec(StringIn.Substring(346, 2))
        ' Characters 330..345 (dataArray 167..174, the fixed rpm row) are skipped. Five rpm rows
        ' of eight bytes follow, each in hundreds of rpm with "00" appended as on the ignition
        ' rows.
        Pv_rpm_1_2_Dec = ConvertStrToDec(StringIn.Substring(348, 2))
        ' Row 1e is characters 346..361, which is dataArray 175..182, one byte per point.
        Pv_rpm_1_3_Dec = ConvertStrToDec(StringIn.Substring(350, 2))
        Pv_rpm_1_4_Dec = ConvertStrToDec(StringIn.Substring(352, 2))
        Pv_rpm_1_5_Dec = ConvertStrToDec(StringIn.Substring(354, 2))
        Pv_rpm_1_6_Dec = ConvertStrToDec(StringIn.Substring(356, 2))
        Pv_rpm_1_7_Dec = ConvertStrToDec(StringIn.Substring(358, 2))
        Pv_rpm_1_8_Dec = ConvertStrToDec(StringIn.Substring(360, 2))
        ' Each PV rpm line holds eight values, the same count as each PV angle line, and readers
        ' fetch them by indexes 0 to 7.
        Out = Out & "1e: " _
                  & Pv_rpm_1_1_Dec & "00 " _
                  & Pv_rpm_1_2_Dec & "00 " _
                  & Pv_rpm_1_3_Dec & "00 " _
                  & Pv_rpm_1_4_Dec & "00 " _
                  & Pv_rpm_1_5_Dec & "00 " _
                  & Pv_rpm_1_6_Dec & "00 " _
                  & Pv_rpm_1_7_Dec & "00 " _
                  & Pv_rpm_1_8_Dec & "00" _
                  & " <pv rev #1>" & vbCrLf

        ' Row 1f is characters 362..377, which is dataArray 183..190.
        Pv_rpm_2_1_Dec = ConvertStrToDec(StringIn.Substring(362, 2))
        Pv_rpm_2_2_Dec = ConvertStrToDec(StringIn.Substring(364, 2))
        Pv_rpm_2_3_Dec = ConvertStrToDec(StringIn.Substring(366, 2))
        Pv_rpm_2_4_Dec = ConvertStrToDec(StringIn.Substring(368, 2))
        Pv_rpm_2_5_Dec = ConvertStrToDec(StringIn.Substring(370, 2))
        Pv_rpm_2_6_Dec = ConvertStrToDec(StringIn.Substring(372, 2))
        Pv_rpm_2_7_Dec = ConvertStrToDec(StringIn.Substring(374, 2))
        Pv_rpm_2_8_Dec = ConvertStrToDec(StringIn.Substring(376, 2))
        Out = Out & "1f: " _
                  & Pv_rpm_2_1_Dec & "00 " _
                  & Pv_rpm_2_2_Dec & "00 " _
                  & Pv_rpm_2_3_Dec & "00 " _
                  & Pv_rpm_2_4_Dec & "00 " _
                  & Pv_rpm_2_5_Dec & "00 " _
                  & Pv_rpm_2_6_Dec & "00 " _
                  & Pv_rpm_2_7_Dec & "00 " _
                  & Pv_rpm_2_8_Dec & "00" _
                  & " <pv rev #2>" & vbCrLf

        ' Row 20 is characters 378..393, which is dataArray 191..198.
        Pv_rpm_3_1_Dec = ConvertStrToDec(StringIn.Substring(378, 2))
        Pv_rpm_3_2_Dec = ConvertStrToDec(StringIn.Substring(380, 2))
        Pv_rpm_3_3_Dec = ConvertStrToDec(StringIn.Substring(382, 2))
        Pv_rpm_3_4_Dec = ConvertStrToDec(StringIn.Substring(384, 2))
        Pv_rpm_3_5_Dec = ConvertStrToDec(StringIn.Substring(386, 2))
        Pv_rpm_3_6_Dec = ConvertStrToDec(StringIn.Substring(388, 2))
        Pv_rpm_3_7_Dec = ConvertStrToDec(StringIn.Substring(390, 2))
        Pv_rpm_3_8_Dec = ConvertStrToDec(StringIn.Substring(392, 2))
        Out = Out & "20: " _
                  & Pv_rpm_3_1_Dec & "00 " _
                  & Pv_rpm_3_2_Dec & "00 " _
                  & Pv_rpm_3_3_Dec & "00 " _
                  & Pv_rpm_3_4_Dec & "00 " _
                  & Pv_rpm_3_5_Dec & "00 " _
                  & Pv_rpm_3_6_Dec & "00 " _
                  & Pv_rpm_3_7_Dec & "00 " _
                  & Pv_rpm_3_8_Dec & "00" _
                  & " <pv rev #3>" & vbCrLf

        ' Row 21 is characters 394..409, which is dataArray 199..206.
        Pv_rpm_4_1_Dec = ConvertStrToDec(StringIn.Substring(394, 2))
        Pv_rpm_4_2_Dec = ConvertStrToDec(StringIn.Substring(396, 2))
        Pv_rpm_4_3_Dec = ConvertStrToDec(StringIn.Substring(398, 2))
        Pv_rpm_4_4_Dec = ConvertStrToDec(StringIn.Substring(400, 2))
        Pv_rpm_4_5_Dec = ConvertStrToDec(StringIn.Substring(402, 2))
        Pv_rpm_4_6_Dec = ConvertStrToDec(StringIn.Substring(404, 2))
        Pv_rpm_4_7_Dec = ConvertStrToDec(StringIn.Substring(406, 2))
        Pv_rpm_4_8_Dec = ConvertStrToDec(StringIn.Substring(408, 2))
        Out = Out & "21: " _
                  & Pv_rpm_4_1_Dec & "00 " _
                  & Pv_rpm_4_2_Dec & "00 " _
                  & Pv_rpm_4_3_Dec & "00 " _
                  & Pv_rpm_4_4_Dec & "00 " _
                  & Pv_rpm_4_5_Dec & "00 " _
                  & Pv_rpm_4_6_Dec & "00 " _
                  & Pv_rpm_4_7_Dec & "00 " _
                  & Pv_rpm_4_8_Dec & "00" _
                  & " <pv rev #4>" & vbCrLf

        ' Row 22 is characters 410..425, which is dataArray 207..214. Character 425 is the last
        ' one this function reads, so any shorter input has already thrown at this point or
        ' earlier.
        Pv_rpm_5_1_Dec = ConvertStrToDec(StringIn.Substring(410, 2))
        Pv_rpm_5_2_Dec = ConvertStrToDec(StringIn.Substring(412, 2))
        Pv_rpm_5_3_Dec = ConvertStrToDec(StringIn.Substring(414, 2))
        Pv_rpm_5_4_Dec = ConvertStrToDec(StringIn.Substring(416, 2))
        Pv_rpm_5_5_Dec = ConvertStrToDec(StringIn.Substring(418, 2))
        Pv_rpm_5_6_Dec = ConvertStrToDec(StringIn.Substring(420, 2))
        Pv_rpm_5_7_Dec = ConvertStrToDec(StringIn.Substring(422, 2))
        Pv_rpm_5_8_Dec = ConvertStrToDec(StringIn.Substring(424, 2))
        Out = Out & "22: " _
                  & Pv_rpm_5_1_Dec & "00 " _
                  & Pv_rpm_5_2_Dec & "00 " _
                  & Pv_rpm_5_3_Dec & "00 " _
                  & Pv_rpm_5_4_Dec & "00 " _
                  & Pv_rpm_5_5_Dec & "00 " _
                  & Pv_rpm_5_6_Dec & "00 " _
                  & Pv_rpm_5_7_Dec & "00 " _
                  & Pv_rpm_5_8_Dec & "00" _
                  & " <pv rev #5>" & vbCrLf

        Return Out

    End Function
    '*************************************************************************
    Public Function ConvertAvrEepDataToString_pcdi10(ByVal StringIn As String) As String
        'only one product
        Dim StaticAngle_Dec As String
        ' Only keys 05 to 12 get locals here. There are none for the PV keys, because this layout
        ' ends with the advance.
        Dim RevLimit_Dec As String
        Dim DelayComp_Dec As String
        Dim PulsesPerRev_Dec As String
        Dim Ign_map_nr_Dec As String
        Dim Ign_Angle_1_1_Dec As String
        Dim Ign_Angle_1_2_Dec As String
        Dim Ign_Angle_1_3_Dec As String
        Dim Ign_Angle_1_4_Dec As String
        Dim Ign_Angle_1_5_Dec As String
        Dim Ign_Angle_1_6_Dec As String
        Dim Ign_Angle_1_7_Dec As String
        Dim Ign_Angle_1_8_Dec As String
        Dim Ign_Angle_1_9_Dec As String
        Dim Ign_Angle_1_10_Dec As String
        Dim Ign_Angle_2_1_Dec As String
        Dim Ign_Angle_2_2_Dec As String
        Dim Ign_Angle_2_3_Dec As String
        Dim Ign_Angle_2_4_Dec As String
        Dim Ign_Angle_2_5_Dec As String
        Dim Ign_Angle_2_6_Dec As String
        Dim Ign_Angle_2_7_Dec As String
        Dim Ign_Angle_2_8_Dec As String
        Dim Ign_Angle_2_9_Dec As String
        Dim Ign_Angle_2_10_Dec As String
        Dim Ign_rpm_1_1_Dec As String
        Dim Ign_rpm_1_2_Dec As String
        Dim Ign_rpm_1_3_Dec As String
        Dim Ign_rpm_1_4_Dec As String
        Dim Ign_rpm_1_5_Dec As String
        Dim Ign_rpm_1_6_Dec As String
        Dim Ign_rpm_1_7_Dec As String
        Dim Ign_rpm_1_8_Dec As String
        Dim Ign_rpm_1_9_Dec As String
        Dim Ign_rpm_1_10_Dec As String
        Dim Ign_rpm_2_1_Dec As String
        Dim Ign_rpm_2_2_Dec As String
        Dim Ign_rpm_2_3_Dec As String
        Dim Ign_rpm_2_4_Dec As String
        Dim Ign_rpm_2_5_Dec As String
        Dim Ign_rpm_2_6_Dec As String
        Dim Ign_rpm_2_7_Dec As String
        Dim Ign_rpm_2_8_Dec As String
        Dim Ign_rpm_2_9_Dec As String
        Dim Ign_rpm_2_10_Dec As String
        Dim Nr_ign_points_1_Dec As String
        Dim Nr_ign_points_2_Dec As String
        Dim Shift_light_Dec As String
        Dim Shift_kill_time_Dec As String
        Dim Ign_switch_Dec As String
        Dim Advance_Dec As String
        Dim Out As String 'uitgang

        ' Decodes keys 00 to 12 exactly as ConvertAvrEepDataToString_pcdi10v does, with the same
        ' character offsets. The layout ends after the advance byte, so StringIn needs at least
        ' 206 characters, and anything past character 205 is ignored.
        Out = "00: " & vbCrLf

        '*********************************************
        '27x8=216 + 34 = 250 bytes
        Out = Out & "01: " & AvrDeviceVerTxt _
                  & " <device ver>" & vbCrLf

        ' Keys 01 to 04 come from the version variables rather than from StringIn, exactly as in
        ' the _pcdi10v function. The data-version bytes 0 and 1 therefore again depend only on
        ' AvrDataVer.
        Out = Out & "02: " & AvrBootVer _
                  & " <boot ver>" & vbCrLf

        Out = Out & "03: " & AvrSoftwareVer _
                  & " <software ver>" & vbCrLf

        Out = Out & "04: " & AvrDataVer _
                  & " <data ver>" & vbCrLf

        ' Character c again maps to dataArray c / 2 + 2. Characters 0..3 are dataArray 2..3, and
        ' the advance at 204..205 is dataArray 104, the last byte read.
        StaticAngle_Dec = Convert16StrToDec(StringIn.Substring(0, 4)) / 10
        Out = Out & "05: " & StaticAngle_Dec _
                  & " <static angle>" & vbCrLf

        ' Rev limit uses the same ×100 as in the _pcdi10v function.
        ' ConvertAvrStringToEepData_pcdi10 undoes it with the same divide, so both layouts store
        ' these keys identically.
        RevLimit_Dec = ConvertStrToDec(StringIn.Substring(4, 2)) * 100
        Out = Out & "06: " & RevLimit_Dec _
                  & " <rev limit>" & vbCrLf

        DelayComp_Dec = ConvertStrToDec(StringIn.Substring(6, 2)) * 10
        Out = Out & "07: " & DelayComp_Dec _
                  & " <delay comp>" & vbCrLf

        PulsesPerRev_Dec = ConvertStrToDec(StringIn.Substring(8, 2))
        Out = Out & "08: " & PulsesPerRev_Dec _
                  & " <pulse per rev>" & vbCrLf

        Ign_map_nr_Dec = ConvertStrToDec(StringIn.Substring(10, 2))
        Out = Out & "09: " & Ign_map_nr_Dec _
                  & " <ign setting nr>" & vbCrLf

        '*********************************************
        Ign_Angle_1_1_Dec = Convert16StrToDec(StringIn.Substring(52, 4)) / 10
        ' The ignition maps use the same offsets as the _pcdi10v layout: characters 12..51 are
        ' skipped, map 1 is 52..91 and map 2 is 92..131, with four characters per point.
        Ign_Angle_1_2_Dec = Convert16StrToDec(StringIn.Substring(56, 4)) / 10
        Ign_Angle_1_3_Dec = Convert16StrToDec(StringIn.Substring(60, 4)) / 10
        Ign_Angle_1_4_Dec = Convert16StrToDec(StringIn.Substring(64, 4)) / 10
        Ign_Angle_1_5_Dec = Convert16StrToDec(StringIn.Substring(68, 4)) / 10
        Ign_Angle_1_6_Dec = Convert16StrToDec(StringIn.Substring(72, 4)) / 10
        Ign_Angle_1_7_Dec = Convert16StrToDec(StringIn.Substring(76, 4)) / 10
        Ign_Angle_1_8_Dec = Convert16StrToDec(StringIn.Substring(80, 4)) / 10
        Ign_Angle_1_9_Dec = Convert16StrToDec(StringIn.Substring(84, 4)) / 10
        Ign_Angle_1_10_Dec = Convert16StrToDec(StringIn.Substring(88, 4)) / 10
        Out = Out & "0a: " _
                  & Ign_Angle_1_1_Dec & " " _
                  & Ign_Angle_1_2_Dec & " " _
                  & Ign_Angle_1_3_Dec & " " _
                  & Ign_Angle_1_4_Dec & " " _
                  & Ign_Angle_1_5_Dec & " " _
                  & Ign_Angle_1_6_Dec & " " _
                  & Ign_Angle_1_7_Dec & " " _
                  & Ign_Angle_1_8_Dec & " " _
                  & Ign_Angle_1_9_Dec & " " _
                  & Ign_Angle_1_10_Dec _
                  & " <ign angle #1>" & vbCrLf

        Ign_Angle_2_1_Dec = Convert16StrToDec(StringIn.Substring(92, 4)) / 10
        Ign_Angle_2_2_Dec = Convert16StrToDec(StringIn.Substring(96, 4)) / 10
        Ign_Angle_2_3_Dec = Convert16StrToDec(StringIn.Substring(100, 4)) / 10
        Ign_Angle_2_4_Dec = Convert16StrToDec(StringIn.Substring(104, 4)) / 10
        Ign_Angle_2_5_Dec = Convert16StrToDec(StringIn.Substring(108, 4)) / 10
        Ign_Angle_2_6_Dec = Convert16StrToDec(StringIn.Substring(112, 4)) / 10
        Ign_Angle_2_7_Dec = Convert16StrToDec(StringIn.Substring(116, 4)) / 10
        Ign_Angle_2_8_Dec = Convert16StrToDec(StringIn.Substring(120, 4)) / 10
        Ign_Angle_2_9_Dec = Convert16StrToDec(StringIn.Substring(124, 4)) / 10
        Ign_Angle_2_10_Dec = Convert16StrToDec(StringIn.Substring(128, 4)) / 10
        Out = Out & "0b: " _
                  & Ign_Angle_2_1_Dec & " " _
                  & Ign_Angle_2_2_Dec & " " _
                  & Ign_Angle_2_3_Dec & " " _
                  & Ign_Angle_2_4_Dec & " " _
                  & Ign_Angle_2_5_Dec & " " _
                  & Ign_Angle_2_6_Dec & " " _
                  & Ign_Angle_2_7_Dec & " " _
                  & Ign_Angle_2_8_Dec & " " _
                  & Ign_Angle_2_9_Dec & " " _
                  & Ign_Angle_2_10_Dec _
                  & " <ign angle #2>" & vbCrLf

        '*********************************************
        Ign_rpm_1_1_Dec = ConvertStrToDec(StringIn.Substring(152, 2))
        ' Characters 132..151, the fixed rpm row, are skipped here as well. Row 0c is 152..171 and
        ' row 0d is 172..191.
        Ign_rpm_1_2_Dec = ConvertStrToDec(StringIn.Substring(154, 2))
        Ign_rpm_1_3_Dec = ConvertStrToDec(StringIn.Substring(156, 2))
        Ign_rpm_1_4_Dec = ConvertStrToDec(StringIn.Substring(158, 2))
        Ign_rpm_1_5_Dec = ConvertStrToDec(StringIn.Substring(160, 2))
        Ign_rpm_1_6_Dec = ConvertStrToDec(StringIn.Substring(162, 2))
        Ign_rpm_1_7_Dec = ConvertStrToDec(StringIn.Substring(164, 2))
        Ign_rpm_1_8_Dec = ConvertStrToDec(StringIn.Substring(166, 2))
        Ign_rpm_1_9_Dec = ConvertStrToDec(StringIn.Substring(168, 2))
        Ign_rpm_1_10_Dec = ConvertStrToDec(StringIn.Substring(170, 2))
        Out = Out & "0c: " _
                  & Ign_rpm_1_1_Dec & "00 " _
                  & Ign_rpm_1_2_Dec & "00 " _
                  & Ign_rpm_1_3_Dec & "00 " _
                  & Ign_rpm_1_4_Dec & "00 " _
                  & Ign_rpm_1_5_Dec & "00 " _
                  & Ign_rpm_1_6_Dec & "00 " _
                  & Ign_rpm_1_7_Dec & "00 " _
                  & Ign_rpm_1_8_Dec & "00 " _
                  & Ign_rpm_1_9_Dec & "00 " _
                  & Ign_rpm_1_10_Dec & "00" _
                  & " <ign rev #1>" & vbCrLf

        Ign_rpm_2_1_Dec = ConvertStrToDec(StringIn.Substring(172, 2))
        Ign_rpm_2_2_Dec = ConvertStrToDec(StringIn.Substring(174, 2))
        Ign_rpm_2_3_Dec = ConvertStrToDec(StringIn.Substring(176, 2))
        Ign_rpm_2_4_Dec = ConvertStrToDec(StringIn.Substring(178, 2))
        Ign_rpm_2_5_Dec = ConvertStrToDec(StringIn.Substring(180, 2))
        Ign_rpm_2_6_Dec = ConvertStrToDec(StringIn.Substring(182, 2))
        Ign_rpm_2_7_Dec = ConvertStrToDec(StringIn.Substring(184, 2))
        Ign_rpm_2_8_Dec = ConvertStrToDec(StringIn.Substring(186, 2))
        Ign_rpm_2_9_Dec = ConvertStrToDec(StringIn.Substring(188, 2))
        Ign_rpm_2_10_Dec = ConvertStrToDec(StringIn.Substring(190, 2))
        Out = Out & "0d: " _
                  & Ign_rpm_2_1_Dec & "00 " _
                  & Ign_rpm_2_2_Dec & "00 " _
                  & Ign_rpm_2_3_Dec & "00 " _
                  & Ign_rpm_2_4_Dec & "00 " _
                  & Ign_rpm_2_5_Dec & "00 " _
                  & Ign_rpm_2_6_Dec & "00 " _
                  & Ign_rpm_2_7_Dec & "00 " _
                  & Ign_rpm_2_8_Dec & "00 " _
                  & Ign_rpm_2_9_Dec & "00 " _
                  & Ign_rpm_2_10_Dec & "00" _
                  & " <ign rev #2>" & vbCrLf

        '*********************************************
        Nr_ign_points_1_Dec = ConvertStrToDec(StringIn.Substring(194, 2))
        ' The two counts sit at 194..197, after the skipped pair at 192..193, with the same
        ' offsets as in the other layout.
        Nr_ign_points_2_Dec = ConvertStrToDec(StringIn.Substring(196, 2))
        Out = Out & "0e: " _
                  & Nr_ign_points_1_Dec & " " _
                  & Nr_ign_points_2_Dec _
                  & " <nr ign points>" & vbCrLf

        ' Shift light, kill time and the switch use the same scaling as the _pcdi10v function:
        ' ×100, ×10 and none.
        Shift_light_Dec = ConvertStrToDec(StringIn.Substring(198, 2)) * 100
        Out = Out & "0f: " & Shift_light_Dec _
                  & " <shift light>" & vbCrLf

        Shift_kill_time_Dec = ConvertStrToDec(StringIn.Substring(200, 2)) * 10
        Out = Out & "10: " & Shift_kill_time_Dec _
                  & " <kill time>" & vbCrLf

        Ign_switch_Dec = ConvertStrToDec(StringIn.Substring(202, 2))
        Out = Out & "11: " & Ign_switch_Dec _
                  & " <ign sw>" & vbCrLf

        ' This is the last field read. The returned text has no line after key 12, which suits
        ' ShowDataString_pcdi10 and ConvertAvrStringToEepData_pcdi10, since neither reads past key
        ' 12.
        Advance_Dec = ConvertStrToSignedDec(StringIn.Substring(204, 2)) / 10
        Out = Out & "12: " & Advance_Dec _
                  & " <advance>" & vbCrLf

        Return Out

    End Function

    ''' <summary>
    ''' Parses the keyed text (keys 04 to 22) into dataArray indexes 0 to 214 and sets dataArraySize
    ''' to 215. Every key must be present with its full value count: 10 for 0a to 0d, 2 for 0e, 5
    ''' for 18, and 8 for 19 to 22. Scaled results assigned to a single byte are rounded to the
    ''' nearest whole number with ties to even. For example, 12050 rpm / 100 = 120.5 is stored as
    ''' 120, while 12070 is stored as 121. Results outside 0..255 throw OverflowException, so
    ''' negative values and rpm of 25550 or more are rejected. Text assigned straight to a Byte is
    ''' parsed with the current culture and throws InvalidCastException when it is not numeric.
    ''' </summary>
    Public Sub ConvertAvrStringToEepData_pcdi10V(ByRef dataString As String)
        ' tempUInt32 holds the start of the current value in dataString and tempUInt16 its length.
        ' Both are refreshed before every Substring, so no step depends on an earlier lookup.
        ' TempInt carries a scaled 16-bit field until it is split into two bytes. x serves both as
        ' the value index passed to GetDataPosition and as the offset into dataArray.
        Dim tempUInt32 As UInt32
        Dim tempUInt16 As UInt16
        Dim x As Byte
        Dim TempInt As Int32

        'data ver
        tempUInt32 = GetDataPosition(dataString, "04:", 0)
        ' The data version is taken as two fixed two-character slices right after the key, without
        ' GetDataLength. The 04 value must therefore begin with four decimal digits and no
        ' separator, each pair 0..255; for example, "0105" gives bytes 1 and 5. A shorter value
        ' throws in Substring or CByte.
        dataArray(0) = CByte(dataString.Substring(tempUInt32, 2))
        ' The second pair starts two characters after the first, with no separator expected
        ' between them. Both pairs go through CByte, so each must be 0..255.
        dataArray(1) = CByte(dataString.Substring(tempUInt32 + 2, 2))

        'static angle
        tempUInt32 = GetDataPosition(dataString, "05:", 0)
        ' Each value's start comes from GetDataPosition and its length from GetDataLength measured
        ' from that start. Substring then cuts exactly that many characters, and a length that
        ' runs past the end of dataString throws ArgumentOutOfRangeException.
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        ' Stored as tenths of a degree in a 16-bit value, low byte first. For example, 12.5 gives
        ' 125, so dataArray(2) is 125 and dataArray(3) is 0. A negative value keeps its
        ' two's-complement bits: −5 gives −50, stored as 206 and 255. Anything beyond 16 bits
        ' keeps only its low 16 bits.
        TempInt = CDbl(dataString.Substring(tempUInt32, tempUInt16)) * 10
        ' And 255 keeps bits 0..7 of the tenths. 125 gives 125, and −50 gives 206, because the low
        ' eight bits of −50 equal 256 − 50.
        dataArray(2) = TempInt And 255
        ' Masking with 65280 before the shift keeps only bits 8..15, so the result is always
        ' 0..255 and the Byte assignment cannot overflow, even for a negative TempInt. For
        ' example, −50 gives 255 and 300 gives 1.
        dataArray(3) = (TempInt And 65280) >> 8

        'rev limit
        tempUInt32 = GetDataPosition(dataString, "06:", 0)
        ' Rev limit is one byte, so any value from 25550 rpm up overflows after the divide. When a
        ' step throws, the bytes written before it already hold their new values, those after it
        ' keep what they held, and dataArraySize is not updated.
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        ' The text carries full rpm, so 12000 / 100 gives a stored 120. A remainder below 100 is
        ' rounded away.
        dataArray(4) = CDbl(dataString.Substring(tempUInt32, tempUInt16)) / 100

        'delay comp
        tempUInt32 = GetDataPosition(dataString, "07:", 0)
        ' Limits for this one-byte field: 2545 / 10 = 254.5 rounds to even and is stored as 254,
        ' while 2555 / 10 = 255.5 rounds to 256 and throws OverflowException.
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        ' The text value is divided by 10, so 250 is stored as 25. The reader multiplies by 10
        ' again.
        dataArray(5) = CDbl(dataString.Substring(tempUInt32, tempUInt16)) / 10

        'pulse per rev
        tempUInt32 = GetDataPosition(dataString, "08:", 0)
        ' Keys 08 and 09 go through the String-to-Byte conversion directly. Text "12" gives 12,
        ' while "256" or "-1" throws OverflowException.
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        ' The text is assigned to the Byte unscaled. Fractions are rounded to even, and values
        ' outside 0..255 throw.
        dataArray(6) = dataString.Substring(tempUInt32, tempUInt16)

        'nr ign setting
        tempUInt32 = GetDataPosition(dataString, "09:", 0)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        dataArray(7) = dataString.Substring(tempUInt32, tempUInt16)

        '10x170
        For x = 0 To 9
            ' Bytes 8..27 are ten constant pairs of 170 and 0, written whatever the text says.
            ' ConvertAvrEepDataToString skips characters 12..51, which are exactly these bytes, so
            ' they never appear in the text and cannot be edited through it.
            dataArray((x * 2) + 8) = 170
            ' The odd byte of every pair is 0, so each pair holds 170 in the same low-byte-first
            ' form as the angle maps that follow.
            dataArray((x * 2) + 9) = 0
        Next

        'ign angle 1 
        For x = 0 To 9
            tempUInt32 = GetDataPosition(dataString, "0a:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            ' Each point is split into tenths as a 16-bit value, low byte first, like the static
            ' angle. Map 1 fills 28..47 and map 2 (key 0b) fills 48..67, two bytes per point.
            TempInt = CDbl(dataString.Substring(tempUInt32, tempUInt16)) * 10
            dataArray((x * 2) + 28) = TempInt And 255
            dataArray((x * 2) + 29) = (TempInt And 65280) >> 8
        Next

        'ign angle 2 
        For x = 0 To 9
            tempUInt32 = GetDataPosition(dataString, "0b:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            ' The tenths are rounded to even when the Double is assigned to TempInt. For example,
            ' 12.25 gives 122.5 and is stored as 122, while 12.75 gives 127.5 and is stored as
            ' 128.
            TempInt = CDbl(dataString.Substring(tempUInt32, tempUInt16)) * 10
            dataArray((x * 2) + 48) = TempInt And 255
            dataArray((x * 2) + 49) = (TempInt And 65280) >> 8
        Next

        'ign rpm 1 
        For x = 0 To 9
            ' Bytes 68..77 are never taken from the text. The reader skips characters 132..151
            ' that hold them, so they are rewritten with this fixed row on every conversion.
            dataArray(x + 68) = 20 + (x * 10) 'ad dec 20 to 110 by 10
        Next

        'ign rpm 2 
        For x = 0 To 9
            tempUInt32 = GetDataPosition(dataString, "0c:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            ' Dividing by 100 and assigning to a Byte rounds to even. 9550 gives 95.5 and is
            ' stored as 96, while 9450 gives 94.5 and is stored as 94.
            dataArray(x + 78) = CDbl(dataString.Substring(tempUInt32, tempUInt16)) / 100
        Next

        'ign rpm 3
        For x = 0 To 9
            tempUInt32 = GetDataPosition(dataString, "0d:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            dataArray(x + 88) = CDbl(dataString.Substring(tempUInt32, tempUInt16)) / 100
        Next
        ' This constant byte at 98 sits between the rpm rows and the point counts. The reader
        ' skips characters 192..193, so it is always rewritten here.
        dataArray(98) = 5

        'nr ign points
        tempUInt32 = GetDataPosition(dataString, "0e:", 0)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        ' CByte here works straight on the string, so a count above 255 or non-numeric text
        ' throws. The second count goes to index 100.
        dataArray(99) = CByte(dataString.Substring(tempUInt32, tempUInt16))

        tempUInt32 = GetDataPosition(dataString, "0e:", 1)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        dataArray(100) = CByte(dataString.Substring(tempUInt32, tempUInt16))

        'shift light
        tempUInt32 = GetDataPosition(dataString, "0f:", 0)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        ' Full rpm divided by 100, so 9500 is stored as 95.
        dataArray(101) = CDbl(dataString.Substring(tempUInt32, tempUInt16)) / 100

        'shift kill time
        tempUInt32 = GetDataPosition(dataString, "10:", 0)
        ' Values up to 2554 round to at most 255 after the divide, while 2555 rounds to 256 and
        ' throws.
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        ' The text value is divided by 10 into one byte, so 120 is stored as 12. The reader
        ' multiplies by 10 again.
        dataArray(102) = CDbl(dataString.Substring(tempUInt32, tempUInt16)) / 10

        'ign map switch
        tempUInt32 = GetDataPosition(dataString, "11:", 0)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        ' The text holds "0" or "1" as written by CollectData. Any number 0..255 would be stored
        ' as it stands.
        dataArray(103) = dataString.Substring(tempUInt32, tempUInt16)

        'advance
        tempUInt32 = GetDataPosition(dataString, "12:", 0)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        ' Multiplication binds before And, so this is (value × 10) And 65535. The tenths are cut
        ' to 16 bits first, and because of that mask the shift below always gives 0..255 for the
        ' high byte. Worked numbers: −2.5 gives −25, then 65511, then bytes 231 and 255; 3 gives
        ' 30, then bytes 30 and 0.
        TempInt = CDbl(dataString.Substring(tempUInt32, tempUInt16)) * 10 And 65535
        dataArray(104) = TempInt And 255
        dataArray(105) = TempInt >> 8

        'pv map sw
        tempUInt32 = GetDataPosition(dataString, "13:", 0)
        ' The PV setting number is one unscaled byte at 106, converted from text the same way as
        ' the pulse count. The PV part of the byte layout begins here, right after the advance.
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        dataArray(106) = dataString.Substring(tempUInt32, tempUInt16)

        'pv close
        tempUInt32 = GetDataPosition(dataString, "14:", 0)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        ' CInt rounds fractional text to a whole number with ties to even. The value is stored
        ' unscaled, low byte first. Only the low 16 bits are kept, so 70000 would not survive.
        TempInt = CInt(dataString.Substring(tempUInt32, tempUInt16))
        ' This is the same byte split as for the angles, without the ×10. For example, 300 is
        ' stored as 44 at 107 and 1 at 108, since 300 = 256 + 44.
        dataArray(107) = TempInt And 255
        dataArray(108) = (TempInt And 65280) >> 8

        'pv open
        tempUInt32 = GetDataPosition(dataString, "15:", 0)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        ' PV open uses the same unscaled 16-bit form as PV close, at 109..110.
        TempInt = CInt(dataString.Substring(tempUInt32, tempUInt16))
        dataArray(109) = TempInt And 255
        dataArray(110) = (TempInt And 65280) >> 8

        'pv deviation
        tempUInt32 = GetDataPosition(dataString, "16:", 0)
        ' Deviation is one unscaled byte at 111, so its text must round to 0..255.
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        dataArray(111) = dataString.Substring(tempUInt32, tempUInt16)

        'pv test sw
        tempUInt32 = GetDataPosition(dataString, "17:", 0)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        ' The test value written by CollectData is "0" or "1", so this byte is 0 or 1 unless the
        ' text holds some other number.
        dataArray(112) = dataString.Substring(tempUInt32, tempUInt16)
        ' This constant byte at 113 sits between pv test and the point counts. It is not taken
        ' from the text, and the reader skips characters 222..223 that hold it.
        dataArray(113) = 2

        'nr pv points
        For x = 0 To 4
            tempUInt32 = GetDataPosition(dataString, "18:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            ' The five counts go to 114..118 in text order.
            dataArray((x) + 114) = dataString.Substring(tempUInt32, tempUInt16)
        Next
        ' This constant byte at 119 follows the five point counts. It is not taken from the text,
        ' and the reader skips it.
        dataArray(119) = 0

        'pv angle 1
        For x = 0 To 6
            ' Only seven bytes (120..126) get 100, not eight, so the first angle map read from the
            ' text starts at 127. The reader skips characters 236..249 that hold these bytes, and
            ' with them the zero at 119.
            dataArray(x + 120) = 100
        Next

        'pv angle 2
        For x = 0 To 7
            ' Text key 19 (<pv angle #1>) goes to 127..134, and each following key moves on by 8,
            ' ending with 1d at 159..166. The angles are stored as whole numbers in one byte each,
            ' not in tenths. Any fraction is rounded to even, and values outside 0..255 throw.
            tempUInt32 = GetDataPosition(dataString, "19:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            dataArray(x + 127) = dataString.Substring(tempUInt32, tempUInt16)
        Next

        'pv angle 3
        For x = 0 To 7
            tempUInt32 = GetDataPosition(dataString, "1a:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            dataArray(x + 135) = dataString.Substring(tempUInt32, tempUInt16)
        Next

        'pv angle 4
        For x = 0 To 7
            tempUInt32 = GetDataPosition(dataString, "1b:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            dataArray(x + 143) = dataString.Substring(tempUInt32, tempUInt16)
        Next

        'pv angle 5
        For x = 0 To 7
            tempUInt32 = GetDataPosition(dataString, "1c:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            dataArray(x + 151) = dataString.Substring(tempUInt32, tempUInt16)
        Next

        'pv angle 6
        For x = 0 To 7
            tempUInt32 = GetDataPosition(dataString, "1d:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            dataArray(x + 159) = dataString.Substring(tempUInt32, tempUInt16)
        Next

        'pv rpm 1 
        For x = 0 To 7
            ' Bytes 167..174 are fixed and never read from the text. The reader skips characters
            ' 330..345, so the first rpm row shown (1e) is the one at 175.
            dataArray(x + 167) = 20 + (x * 10) 'ad dec 20 to 90 by 10
        Next

        'pv rpm 2 
        For x = 0 To 7
            tempUInt32 = GetDataPosition(dataString, "1e:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            ' The text holds full rpm, divided by 100 into one byte: 8000 is stored as 80. Keys 1e
            ' to 22 fill 175 to 214 in steps of 8, and the row 22 ends the layout at 214.
            dataArray(x + 175) = CDbl(dataString.Substring(tempUInt32, tempUInt16)) / 100
        Next

        'pv rpm 3
        For x = 0 To 7
            tempUInt32 = GetDataPosition(dataString, "1f:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            dataArray(x + 183) = CDbl(dataString.Substring(tempUInt32, tempUInt16)) / 100
        Next

        'pv rpm 4 
        For x = 0 To 7
            tempUInt32 = GetDataPosition(dataString, "20:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            dataArray(x + 191) = CDbl(dataString.Substring(tempUInt32, tempUInt16)) / 100
        Next

        'pv rpm 5 
        For x = 0 To 7
            tempUInt32 = GetDataPosition(dataString, "21:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            dataArray(x + 199) = CDbl(dataString.Substring(tempUInt32, tempUInt16)) / 100
        Next

        'pv rpm 6 
        For x = 0 To 7
            tempUInt32 = GetDataPosition(dataString, "22:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            ' A value of 25550 rpm or more throws here after all earlier indexes have been
            ' written, and dataArraySize then keeps its previous value.
            dataArray(x + 207) = CDbl(dataString.Substring(tempUInt32, tempUInt16)) / 100
        Next

        ' This is the count of bytes filled, not the last index: bytes 0..214 are written.
        dataArraySize = 215
    End Sub
    ''' <summary>
    ''' Same placement and scaling as ConvertAvrStringToEepData_pcdi10V up to the advance bytes at
    ''' 104..105. Power-valve keys 13 to 22 are not read, even if the text holds them, and bytes
    ''' past 105 are left as they were.
    ''' </summary>
    Public Sub ConvertAvrStringToEepData_pcdi10(ByRef dataString As String)
        ' The locals match ConvertAvrStringToEepData_pcdi10V. Only the steps up to the advance are
        ' present, so this sub needs keys 04 to 12 and nothing after them.
        Dim tempUInt32 As UInt32
        Dim tempUInt16 As UInt16
        Dim x As Byte
        Dim TempInt As Int32

        'data ver
        tempUInt32 = GetDataPosition(dataString, "04:", 0)
        ' Bytes 0 and 1 come from the first four characters of the 04 value, two at a time, as in
        ' the _pcdi10V sub.
        dataArray(0) = CByte(dataString.Substring(tempUInt32, 2))
        dataArray(1) = CByte(dataString.Substring(tempUInt32 + 2, 2))

        'static angle
        tempUInt32 = GetDataPosition(dataString, "05:", 0)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        ' The static angle is stored as tenths in 2..3, low byte first, with the same rounding and
        ' 16-bit cut as in the other layout.
        TempInt = CDbl(dataString.Substring(tempUInt32, tempUInt16)) * 10
        dataArray(2) = TempInt And 255
        dataArray(3) = (TempInt And 65280) >> 8

        'rev limit
        tempUInt32 = GetDataPosition(dataString, "06:", 0)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        ' Keys 06 to 09 land at 4..7 with the same scaling and overflow rules as in
        ' ConvertAvrStringToEepData_pcdi10V: rev limit ÷100, delay comp ÷10, and the other two
        ' unscaled.
        dataArray(4) = CDbl(dataString.Substring(tempUInt32, tempUInt16)) / 100

        'delay comp
        tempUInt32 = GetDataPosition(dataString, "07:", 0)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        dataArray(5) = CDbl(dataString.Substring(tempUInt32, tempUInt16)) / 10

        'pulse per rev
        tempUInt32 = GetDataPosition(dataString, "08:", 0)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        dataArray(6) = dataString.Substring(tempUInt32, tempUInt16)

        'nr ign setting
        tempUInt32 = GetDataPosition(dataString, "09:", 0)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        dataArray(7) = dataString.Substring(tempUInt32, tempUInt16)

        ' 10x170
        For x = 0 To 9
            ' The constant pairs of 170 and 0 at 8..27 are written here too, so bytes 0..105 have
            ' the same layout in both subs.
            dataArray((x * 2) + 8) = 170
            dataArray((x * 2) + 9) = 0
        Next

        'ign angle 1 
        For x = 0 To 9
            ' Map 1 fills 28..47 with two bytes of tenths per point.
            tempUInt32 = GetDataPosition(dataString, "0a:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            TempInt = CDbl(dataString.Substring(tempUInt32, tempUInt16)) * 10
            dataArray((x * 2) + 28) = (TempInt) And 255
            dataArray((x * 2) + 29) = (TempInt And 65280) >> 8
        Next

        'ign angle 2 
        For x = 0 To 9
            ' Map 2 fills 48..67 the same way.
            tempUInt32 = GetDataPosition(dataString, "0b:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            TempInt = CDbl(dataString.Substring(tempUInt32, tempUInt16)) * 10
            dataArray((x * 2) + 48) = (TempInt) And 255
            dataArray((x * 2) + 49) = (TempInt And 65280) >> 8
        Next

        'ign rpm 1 
        For x = 0 To 9
            ' The fixed row runs 20, 30 and so on up to 110 at 68..77. For example, x = 9 gives 20
            ' + 90 = 110.
            dataArray(x + 68) = 20 + (x * 10) 'ad dec 20 to 110 by 10
        Next

        'ign rpm 2 
        For x = 0 To 9
            tempUInt32 = GetDataPosition(dataString, "0c:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            dataArray(x + 78) = CDbl(dataString.Substring(tempUInt32, tempUInt16)) / 100
        Next

        'ign rpm 3
        For x = 0 To 9
            tempUInt32 = GetDataPosition(dataString, "0d:", x)
            tempUInt16 = GetDataLength(dataString, tempUInt32)
            dataArray(x + 88) = CDbl(dataString.Substring(tempUInt32, tempUInt16)) / 100
        Next
        ' The constant 5 at 98 is written as in the other layout, between the rpm rows and the
        ' counts.
        dataArray(98) = 5

        'nr ign points
        tempUInt32 = GetDataPosition(dataString, "0e:", 0)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        ' Both counts go through CByte, so each must round to 0..255.
        dataArray(99) = CByte(dataString.Substring(tempUInt32, tempUInt16))

        tempUInt32 = GetDataPosition(dataString, "0e:", 1)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        dataArray(100) = CByte(dataString.Substring(tempUInt32, tempUInt16))

        'shift light
        tempUInt32 = GetDataPosition(dataString, "0f:", 0)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        dataArray(101) = CDbl(dataString.Substring(tempUInt32, tempUInt16)) / 100

        'shift kill time
        tempUInt32 = GetDataPosition(dataString, "10:", 0)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        dataArray(102) = CDbl(dataString.Substring(tempUInt32, tempUInt16)) / 10

        'ign map switch
        tempUInt32 = GetDataPosition(dataString, "11:", 0)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        dataArray(103) = dataString.Substring(tempUInt32, tempUInt16)

        'advance
        tempUInt32 = GetDataPosition(dataString, "12:", 0)
        tempUInt16 = GetDataLength(dataString, tempUInt32)
        ' The tenths get the same 16-bit mask as in the other layout. For example, 1.5 gives 15,
        ' stored as 15 and 0, while −0.1 gives −1, which masks to 65535 and is stored as 255 and
        ' 255.
        TempInt = CDbl(dataString.Substring(tempUInt32, tempUInt16)) * 10 And 65535
        dataArray(104) = TempInt And 255
        dataArray(105) = TempInt >> 8

        ' This is the count of bytes filled, not the last index: bytes 0..105 are written.
        dataArraySize = 106
    End Sub

    ''' <summary>
    ''' Copies each value of avrDataString into its Form1 control as text, in display units
    ''' (degrees, full rpm). This sub does no range check of its own. Every key 05 to 22 must be
    ''' present with its full value count, because each control is filled by index on its line.
    ''' </summary>
    Public Sub ShowDataString_pcdi10v()

        'show static angle
        dataError = 0
        ' These two hold the start and length of the current value and are reused for every
        ' control in turn.
        Dim TempUint16 As UInt16
        Dim TempUint32 As UInt32

        ' Reading starts at key 05. Keys 00 to 04 hold version text, and this sub does not show
        ' them.
        TempUint32 = GetDataPosition(avrDataString, "05:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        ' The text goes in exactly as it appears in avrDataString, so the rpm fields receive full
        ' rpm such as "9500".
        Form1.StaticAngle.Text = avrDataString.Substring(TempUint32, TempUint16)

        ' rev limit
        TempUint32 = GetDataPosition(avrDataString, "06:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        Form1.RevLimit.Text = avrDataString.Substring(TempUint32, TempUint16)

        ' delay comp
        TempUint32 = GetDataPosition(avrDataString, "07:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        Form1.DelayComp.Text = avrDataString.Substring(TempUint32, TempUint16)

        ' pulse per rev
        TempUint32 = GetDataPosition(avrDataString, "08:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        ' The pulse count and map number are plain byte values in the text, so no scaling is
        ' needed before they reach the controls.
        Form1.PulsesPerRev.Text = avrDataString.Substring(TempUint32, TempUint16)

        'ign settings nr
        TempUint32 = GetDataPosition(avrDataString, "09:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        Form1.IgnitionMap.Text = avrDataString.Substring(TempUint32, TempUint16)

        'ign angle map 1
        Dim x As Byte

        For x = 0 To 9
            TempUint32 = GetDataPosition(avrDataString, "0a:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            ' Exactly one branch matches per pass, so x picks the control. All ten values of the
            ' line are looked up even when EnablePoints has disabled some of the controls.
            If x = 0 Then Form1.IgnAnglePoint1Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.IgnAnglePoint2Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.IgnAnglePoint3Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.IgnAnglePoint4Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.IgnAnglePoint5Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 5 Then Form1.IgnAnglePoint6Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 6 Then Form1.IgnAnglePoint7Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 7 Then Form1.IgnAnglePoint8Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 8 Then Form1.IgnAnglePoint9Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 9 Then Form1.IgnAnglePoint10Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'ign angle map 2
        For x = 0 To 9
            TempUint32 = GetDataPosition(avrDataString, "0b:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            If x = 0 Then Form1.IgnAnglePoint1Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.IgnAnglePoint2Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.IgnAnglePoint3Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.IgnAnglePoint4Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.IgnAnglePoint5Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 5 Then Form1.IgnAnglePoint6Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 6 Then Form1.IgnAnglePoint7Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 7 Then Form1.IgnAnglePoint8Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 8 Then Form1.IgnAnglePoint9Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 9 Then Form1.IgnAnglePoint10Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'ign rpm map 1
        For x = 0 To 9
            TempUint32 = GetDataPosition(avrDataString, "0c:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            If x = 0 Then Form1.IgnRpmPoint1Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.IgnRpmPoint2Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.IgnRpmPoint3Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.IgnRpmPoint4Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.IgnRpmPoint5Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 5 Then Form1.IgnRpmPoint6Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 6 Then Form1.IgnRpmPoint7Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 7 Then Form1.IgnRpmPoint8Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 8 Then Form1.IgnRpmPoint9Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 9 Then Form1.IgnRpmPoint10Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'ign rpm map 2
        For x = 0 To 9
            TempUint32 = GetDataPosition(avrDataString, "0d:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            If x = 0 Then Form1.IgnRpmPoint1Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.IgnRpmPoint2Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.IgnRpmPoint3Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.IgnRpmPoint4Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.IgnRpmPoint5Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 5 Then Form1.IgnRpmPoint6Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 6 Then Form1.IgnRpmPoint7Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 7 Then Form1.IgnRpmPoint8Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 8 Then Form1.IgnRpmPoint9Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 9 Then Form1.IgnRpmPoint10Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'nr of ign points
        TempUint32 = GetDataPosition(avrDataString, "0e:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        ' The two counts come from the same line, at indexes 0 and 1.
        Form1.NrIgnPoints1.Text = avrDataString.Substring(TempUint32, TempUint16)

        TempUint32 = GetDataPosition(avrDataString, "0e:", 1)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        Form1.NrIgnPoints2.Text = avrDataString.Substring(TempUint32, TempUint16)

        'Shift light
        TempUint32 = GetDataPosition(avrDataString, "0f:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        ' Shift light and kill time reach the controls in display units, 100 and 10 times their
        ' stored bytes.
        Form1.ShiftLight.Text = avrDataString.Substring(TempUint32, TempUint16)

        'Shift kill time
        TempUint32 = GetDataPosition(avrDataString, "10:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        Form1.ShiftKillTime.Text = avrDataString.Substring(TempUint32, TempUint16)

        'Ign map switch
        TempUint32 = GetDataPosition(avrDataString, "11:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        ' CBool on the text gives unchecked for "0" and checked for any other number. Text that is
        ' neither a number nor True/False throws InvalidCastException.
        Form1.IgnMapSwitch.Checked = CBool(avrDataString.Substring(TempUint32, TempUint16))

        'Advance
        TempUint32 = GetDataPosition(avrDataString, "12:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        ' The advance text is in signed degrees with a fraction, as written by the decode function
        ' or by CollectData.
        Form1.Advance.Text = avrDataString.Substring(TempUint32, TempUint16)

        'PV map switch
        TempUint32 = GetDataPosition(avrDataString, "13:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        ' Keys 13 to 22 must all be present for this sub. Text built by
        ' ConvertAvrEepDataToString_pcdi10 or CollectData_pcdi10 ends at key 12 and has none of
        ' them.
        Form1.PvMap.Text = avrDataString.Substring(TempUint32, TempUint16)

        'PV close
        TempUint32 = GetDataPosition(avrDataString, "14:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        ' PV close and open are plain whole numbers, and nothing here converts them.
        Form1.PvClosePosition.Text = avrDataString.Substring(TempUint32, TempUint16)

        'PV open
        TempUint32 = GetDataPosition(avrDataString, "15:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        Form1.PvOpenPosition.Text = avrDataString.Substring(TempUint32, TempUint16)

        'PV deviation
        TempUint32 = GetDataPosition(avrDataString, "16:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        Form1.Deviation.Text = avrDataString.Substring(TempUint32, TempUint16)

        'PV test
        TempUint32 = GetDataPosition(avrDataString, "17:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        ' The same CBool rule applies as for the ignition map switch.
        Form1.PowerUpTest.Checked = CBool(avrDataString.Substring(TempUint32, TempUint16))

        'nr of pv points
        For x = 0 To 4
            TempUint32 = GetDataPosition(avrDataString, "18:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            If x = 0 Then Form1.NrPvPoints1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.NrPvPoints2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.NrPvPoints3.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.NrPvPoints4.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.NrPvPoints5.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'PV Angle map 1
        For x = 0 To 7
            TempUint32 = GetDataPosition(avrDataString, "19:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            If x = 0 Then Form1.PvAnglePoint1Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.PvAnglePoint2Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.PvAnglePoint3Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.PvAnglePoint4Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.PvAnglePoint5Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 5 Then Form1.PvAnglePoint6Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 6 Then Form1.PvAnglePoint7Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 7 Then Form1.PvAnglePoint8Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'PV Angle map 2
        For x = 0 To 7
            TempUint32 = GetDataPosition(avrDataString, "1a:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            If x = 0 Then Form1.PvAnglePoint1Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.PvAnglePoint2Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.PvAnglePoint3Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.PvAnglePoint4Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.PvAnglePoint5Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 5 Then Form1.PvAnglePoint6Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 6 Then Form1.PvAnglePoint7Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 7 Then Form1.PvAnglePoint8Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'PV Angle map 3
        For x = 0 To 7
            TempUint32 = GetDataPosition(avrDataString, "1b:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            If x = 0 Then Form1.PvAnglePoint1Map3.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.PvAnglePoint2Map3.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.PvAnglePoint3Map3.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.PvAnglePoint4Map3.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.PvAnglePoint5Map3.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 5 Then Form1.PvAnglePoint6Map3.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 6 Then Form1.PvAnglePoint7Map3.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 7 Then Form1.PvAnglePoint8Map3.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'PV Angle map 4
        For x = 0 To 7
            TempUint32 = GetDataPosition(avrDataString, "1c:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            If x = 0 Then Form1.PvAnglePoint1Map4.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.PvAnglePoint2Map4.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.PvAnglePoint3Map4.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.PvAnglePoint4Map4.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.PvAnglePoint5Map4.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 5 Then Form1.PvAnglePoint6Map4.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 6 Then Form1.PvAnglePoint7Map4.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 7 Then Form1.PvAnglePoint8Map4.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'PV Angle map 5
        For x = 0 To 7
            TempUint32 = GetDataPosition(avrDataString, "1d:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            If x = 0 Then Form1.PvAnglePoint1Map5.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.PvAnglePoint2Map5.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.PvAnglePoint3Map5.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.PvAnglePoint4Map5.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.PvAnglePoint5Map5.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 5 Then Form1.PvAnglePoint6Map5.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 6 Then Form1.PvAnglePoint7Map5.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 7 Then Form1.PvAnglePoint8Map5.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'Pv rpm map 1
        For x = 0 To 7
            TempUint32 = GetDataPosition(avrDataString, "1e:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            If x = 0 Then Form1.PvRpmPoint1Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.PvRpmPoint2Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.PvRpmPoint3Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.PvRpmPoint4Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.PvRpmPoint5Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 5 Then Form1.PvRpmPoint6Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 6 Then Form1.PvRpmPoint7Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 7 Then Form1.PvRpmPoint8Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'Pv rpm map 2
        For x = 0 To 7
            TempUint32 = GetDataPosition(avrDataString, "1f:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            If x = 0 Then Form1.PvRpmPoint1Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.PvRpmPoint2Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.PvRpmPoint3Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.PvRpmPoint4Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.PvRpmPoint5Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 5 Then Form1.PvRpmPoint6Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 6 Then Form1.PvRpmPoint7Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 7 Then Form1.PvRpmPoint8Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'Pv rpm map 3
        For x = 0 To 7
            TempUint32 = GetDataPosition(avrDataString, "20:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            If x = 0 Then Form1.PvRpmPoint1Map3.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.PvRpmPoint2Map3.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.PvRpmPoint3Map3.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.PvRpmPoint4Map3.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.PvRpmPoint5Map3.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 5 Then Form1.PvRpmPoint6Map3.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 6 Then Form1.PvRpmPoint7Map3.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 7 Then Form1.PvRpmPoint8Map3.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'Pv rpm map 4
        For x = 0 To 7
            TempUint32 = GetDataPosition(avrDataString, "21:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            If x = 0 Then Form1.PvRpmPoint1Map4.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.PvRpmPoint2Map4.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.PvRpmPoint3Map4.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.PvRpmPoint4Map4.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.PvRpmPoint5Map4.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 5 Then Form1.PvRpmPoint6Map4.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 6 Then Form1.PvRpmPoint7Map4.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 7 Then Form1.PvRpmPoint8Map4.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'Pv rpm map 5
        For x = 0 To 7
            TempUint32 = GetDataPosition(avrDataString, "22:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            If x = 0 Then Form1.PvRpmPoint1Map5.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.PvRpmPoint2Map5.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.PvRpmPoint3Map5.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.PvRpmPoint4Map5.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.PvRpmPoint5Map5.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 5 Then Form1.PvRpmPoint6Map5.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 6 Then Form1.PvRpmPoint7Map5.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 7 Then Form1.PvRpmPoint8Map5.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'data error show
        If dataError = 1 Then
            ' dataError is cleared at the start, and this sub never sets it. The message therefore
            ' shows only when something called in between sets it to 1. It is reported once, after
            ' all controls have been filled, rather than per value.
            MsgBox("Data error!", , "Error!")
        End If

    End Sub
    ''' <summary>
    ''' Same as ShowDataString_pcdi10v for keys 05 to 12 only. Power-valve controls are not touched,
    ''' so they keep any earlier values.
    ''' </summary>
    Public Sub ShowDataString_pcdi10()

        'show static angle
        dataError = 0
        Dim TempUint16 As UInt16
        Dim TempUint32 As UInt32

        TempUint32 = GetDataPosition(avrDataString, "05:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        Form1.StaticAngle.Text = avrDataString.Substring(TempUint32, TempUint16)

        ' rev limit
        TempUint32 = GetDataPosition(avrDataString, "06:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        Form1.RevLimit.Text = avrDataString.Substring(TempUint32, TempUint16)

        ' delay comp
        TempUint32 = GetDataPosition(avrDataString, "07:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        Form1.DelayComp.Text = avrDataString.Substring(TempUint32, TempUint16)

        ' pulse per rev
        TempUint32 = GetDataPosition(avrDataString, "08:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        Form1.PulsesPerRev.Text = avrDataString.Substring(TempUint32, TempUint16)

        'ign settings nr
        TempUint32 = GetDataPosition(avrDataString, "09:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        Form1.IgnitionMap.Text = avrDataString.Substring(TempUint32, TempUint16)

        'ign angle map 1
        Dim x As Byte

        ' Both ignition maps and both rpm rows are filled in full, ten values each, whatever
        ' NrIgnPoints1 holds.
        For x = 0 To 9
            TempUint32 = GetDataPosition(avrDataString, "0a:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            If x = 0 Then Form1.IgnAnglePoint1Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.IgnAnglePoint2Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.IgnAnglePoint3Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.IgnAnglePoint4Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.IgnAnglePoint5Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 5 Then Form1.IgnAnglePoint6Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 6 Then Form1.IgnAnglePoint7Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 7 Then Form1.IgnAnglePoint8Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 8 Then Form1.IgnAnglePoint9Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 9 Then Form1.IgnAnglePoint10Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'ign angle map 2
        For x = 0 To 9
            TempUint32 = GetDataPosition(avrDataString, "0b:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            If x = 0 Then Form1.IgnAnglePoint1Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.IgnAnglePoint2Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.IgnAnglePoint3Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.IgnAnglePoint4Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.IgnAnglePoint5Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 5 Then Form1.IgnAnglePoint6Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 6 Then Form1.IgnAnglePoint7Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 7 Then Form1.IgnAnglePoint8Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 8 Then Form1.IgnAnglePoint9Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 9 Then Form1.IgnAnglePoint10Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'ign rpm map 1
        For x = 0 To 9
            TempUint32 = GetDataPosition(avrDataString, "0c:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            If x = 0 Then Form1.IgnRpmPoint1Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.IgnRpmPoint2Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.IgnRpmPoint3Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.IgnRpmPoint4Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.IgnRpmPoint5Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 5 Then Form1.IgnRpmPoint6Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 6 Then Form1.IgnRpmPoint7Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 7 Then Form1.IgnRpmPoint8Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 8 Then Form1.IgnRpmPoint9Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 9 Then Form1.IgnRpmPoint10Map1.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'ign rpm map 2
        For x = 0 To 9
            TempUint32 = GetDataPosition(avrDataString, "0d:", x)
            TempUint16 = GetDataLength(avrDataString, TempUint32)
            If x = 0 Then Form1.IgnRpmPoint1Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 1 Then Form1.IgnRpmPoint2Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 2 Then Form1.IgnRpmPoint3Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 3 Then Form1.IgnRpmPoint4Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 4 Then Form1.IgnRpmPoint5Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 5 Then Form1.IgnRpmPoint6Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 6 Then Form1.IgnRpmPoint7Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 7 Then Form1.IgnRpmPoint8Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 8 Then Form1.IgnRpmPoint9Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
            If x = 9 Then Form1.IgnRpmPoint10Map2.Text = avrDataString.Substring(TempUint32, TempUint16)
        Next

        'nr of ign points
        TempUint32 = GetDataPosition(avrDataString, "0e:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        Form1.NrIgnPoints1.Text = avrDataString.Substring(TempUint32, TempUint16)

        TempUint32 = GetDataPosition(avrDataString, "0e:", 1)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        Form1.NrIgnPoints2.Text = avrDataString.Substring(TempUint32, TempUint16)

        'Shift light
        TempUint32 = GetDataPosition(avrDataString, "0f:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        Form1.ShiftLight.Text = avrDataString.Substring(TempUint32, TempUint16)

        'Shift kill time
        TempUint32 = GetDataPosition(avrDataString, "10:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        Form1.ShiftKillTime.Text = avrDataString.Substring(TempUint32, TempUint16)

        'Ign map switch
        TempUint32 = GetDataPosition(avrDataString, "11:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        ' The map switch goes through CBool here too, so "0" leaves it unchecked and "1" checks
        ' it.
        Form1.IgnMapSwitch.Checked = CBool(avrDataString.Substring(TempUint32, TempUint16))

        'Advance
        TempUint32 = GetDataPosition(avrDataString, "12:", 0)
        TempUint16 = GetDataLength(avrDataString, TempUint32)
        Form1.Advance.Text = avrDataString.Substring(TempUint32, TempUint16)

        'data error show
        If dataError = 1 Then
            ' dataError is cleared at the start and never set in this sub, so only a call made in
            ' between can raise this message.
            MsgBox("Data error!", , "Error!")
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds avrDataString from the Form1 controls, discarding the previous text. The key order
    ''' and per-line value counts match what ConvertAvrStringToEepData_pcdi10V reads. Values go in
    ''' display units, for example 9500 rpm rather than 95, and the scaling to stored units happens
    ''' in that conversion.
    ''' </summary>
    Public Sub CollectData_pcdi10v()

        ' The 00 line with no value matches the first line the decode functions produce, so text
        ' from either source starts the same way.
        avrDataString = "00: " & vbCrLf

        '*********************************************
        '27x8=216 + 34 = 250 bytes
        If AvrDeviceVerTxt <> "" Then
            ' The two conditions are complementary, so exactly one 01 line is always written. When
            ' no device text is known, the selected product label is written instead.
            avrDataString = avrDataString & "01: " & AvrDeviceVerTxt _
                      & " <device ver>" & vbCrLf
        End If

        If AvrDeviceVerTxt = "" Then
            avrDataString = avrDataString & "01: " & Form1.LabelProductSelected.Text _
                      & " <device ver>" & vbCrLf
        End If


        ' Keys 02 to 04 are copied as they stand. Key 04 must keep its four-digit form, because
        ' the conversion cuts it into two two-character pairs by position.
        avrDataString = avrDataString & "02: " & AvrBootVer _
                  & " <boot ver>" & vbCrLf

        avrDataString = avrDataString & "03: " & AvrSoftwareVer _
                  & " <software ver>" & vbCrLf

        avrDataString = avrDataString & "04: " & AvrDataVer _
                  & " <data ver>" & vbCrLf

        Dim StaticAngle_Dec As String
        ' Multiplying and then dividing by 10 leaves the number as it was. The text keeps degrees
        ' with their fraction, and the ×10 to tenths is done on conversion. Numbers become text
        ' through the current culture.
        StaticAngle_Dec = Form1.StaticAngle.Value * 10 / 10
        avrDataString = avrDataString & "05: " & StaticAngle_Dec _
                  & " <static angle>" & vbCrLf

        Dim RevLimit_Dec As String
        ' Full rpm is written as shown. The conversion divides by 100 with rounding to even, so
        ' 12050 is stored as 120.
        RevLimit_Dec = Form1.RevLimit.Value
        avrDataString = avrDataString & "06: " & RevLimit_Dec _
                  & " <rev limit>" & vbCrLf

        Dim DelayComp_Dec As String
        DelayComp_Dec = Form1.DelayComp.Value
        avrDataString = avrDataString & "07: " & DelayComp_Dec _
                  & " <delay comp>" & vbCrLf

        Dim PulsesPerRev_Dec As String
        ' Pulse count and map number are written unscaled, and each must round to 0..255 for the
        ' Byte assignment in the conversion.
        PulsesPerRev_Dec = Form1.PulsesPerRev.Value
        avrDataString = avrDataString & "08: " & PulsesPerRev_Dec _
                  & " <pulse per rev>" & vbCrLf

        Dim Ign_map_nr_Dec As String
        Ign_map_nr_Dec = Form1.IgnitionMap.Value
        avrDataString = avrDataString & "09: " & Ign_map_nr_Dec _
                  & " <ign setting nr>" & vbCrLf

        '*********************************************
        Dim Ign_Angle_1_1_Dec As String
        Ign_Angle_1_1_Dec = Form1.IgnAnglePoint1Map1.Value
        Dim Ign_Angle_1_2_Dec As String
        Ign_Angle_1_2_Dec = Form1.IgnAnglePoint2Map1.Value
        Dim Ign_Angle_1_3_Dec As String
        Ign_Angle_1_3_Dec = Form1.IgnAnglePoint3Map1.Value
        Dim Ign_Angle_1_4_Dec As String
        Ign_Angle_1_4_Dec = Form1.IgnAnglePoint4Map1.Value
        Dim Ign_Angle_1_5_Dec As String
        Ign_Angle_1_5_Dec = Form1.IgnAnglePoint5Map1.Value
        Dim Ign_Angle_1_6_Dec As String
        Ign_Angle_1_6_Dec = Form1.IgnAnglePoint6Map1.Value
        Dim Ign_Angle_1_7_Dec As String
        Ign_Angle_1_7_Dec = Form1.IgnAnglePoint7Map1.Value
        Dim Ign_Angle_1_8_Dec As String
        Ign_Angle_1_8_Dec = Form1.IgnAnglePoint8Map1.Value
        Dim Ign_Angle_1_9_Dec As String
        Ign_Angle_1_9_Dec = Form1.IgnAnglePoint9Map1.Value
        Dim Ign_Angle_1_10_Dec As String
        Ign_Angle_1_10_Dec = Form1.IgnAnglePoint10Map1.Value
        ' All ten angles are written, including disabled ones. A line with fewer values would
        ' break the lookup by index when converting.
        avrDataString = avrDataString & "0a: " _
                  & Ign_Angle_1_1_Dec & " " _
                  & Ign_Angle_1_2_Dec & " " _
                  & Ign_Angle_1_3_Dec & " " _
                  & Ign_Angle_1_4_Dec & " " _
                  & Ign_Angle_1_5_Dec & " " _
                  & Ign_Angle_1_6_Dec & " " _
                  & Ign_Angle_1_7_Dec & " " _
                  & Ign_Angle_1_8_Dec & " " _
                  & Ign_Angle_1_9_Dec & " " _
                  & Ign_Angle_1_10_Dec _
                  & " <ign angle #1>" & vbCrLf

        Dim Ign_Angle_2_1_Dec As String
        Ign_Angle_2_1_Dec = Form1.IgnAnglePoint1Map2.Value
        Dim Ign_Angle_2_2_Dec As String
        Ign_Angle_2_2_Dec = Form1.IgnAnglePoint2Map2.Value
        Dim Ign_Angle_2_3_Dec As String
        Ign_Angle_2_3_Dec = Form1.IgnAnglePoint3Map2.Value
        Dim Ign_Angle_2_4_Dec As String
        Ign_Angle_2_4_Dec = Form1.IgnAnglePoint4Map2.Value
        Dim Ign_Angle_2_5_Dec As String
        Ign_Angle_2_5_Dec = Form1.IgnAnglePoint5Map2.Value
        Dim Ign_Angle_2_6_Dec As String
        Ign_Angle_2_6_Dec = Form1.IgnAnglePoint6Map2.Value
        Dim Ign_Angle_2_7_Dec As String
        Ign_Angle_2_7_Dec = Form1.IgnAnglePoint7Map2.Value
        Dim Ign_Angle_2_8_Dec As String
        Ign_Angle_2_8_Dec = Form1.IgnAnglePoint8Map2.Value
        Dim Ign_Angle_2_9_Dec As String
        Ign_Angle_2_9_Dec = Form1.IgnAnglePoint9Map2.Value
        Dim Ign_Angle_2_10_Dec As String
        Ign_Angle_2_10_Dec = Form1.IgnAnglePoint10Map2.Value
        avrDataString = avrDataString & "0b: " _
                  & Ign_Angle_2_1_Dec & " " _
                  & Ign_Angle_2_2_Dec & " " _
                  & Ign_Angle_2_3_Dec & " " _
                  & Ign_Angle_2_4_Dec & " " _
                  & Ign_Angle_2_5_Dec & " " _
                  & Ign_Angle_2_6_Dec & " " _
                  & Ign_Angle_2_7_Dec & " " _
                  & Ign_Angle_2_8_Dec & " " _
                  & Ign_Angle_2_9_Dec & " " _
                  & Ign_Angle_2_10_Dec _
                  & " <ign angle #2>" & vbCrLf

        '*********************************************
        Dim Ign_rpm_1_1_Dec As String
        ' No "00" is appended here, unlike in the decode functions, because the controls already
        ' hold full rpm.
        Ign_rpm_1_1_Dec = Form1.IgnRpmPoint1Map1.Value
        Dim Ign_rpm_1_2_Dec As String
        Ign_rpm_1_2_Dec = Form1.IgnRpmPoint2Map1.Value
        Dim Ign_rpm_1_3_Dec As String
        Ign_rpm_1_3_Dec = Form1.IgnRpmPoint3Map1.Value
        Dim Ign_rpm_1_4_Dec As String
        Ign_rpm_1_4_Dec = Form1.IgnRpmPoint4Map1.Value
        Dim Ign_rpm_1_5_Dec As String
        Ign_rpm_1_5_Dec = Form1.IgnRpmPoint5Map1.Value
        Dim Ign_rpm_1_6_Dec As String
        Ign_rpm_1_6_Dec = Form1.IgnRpmPoint6Map1.Value
        Dim Ign_rpm_1_7_Dec As String
        Ign_rpm_1_7_Dec = Form1.IgnRpmPoint7Map1.Value
        Dim Ign_rpm_1_8_Dec As String
        Ign_rpm_1_8_Dec = Form1.IgnRpmPoint8Map1.Value
        Dim Ign_rpm_1_9_Dec As String
        Ign_rpm_1_9_Dec = Form1.IgnRpmPoint9Map1.Value
        Dim Ign_rpm_1_10_Dec As String
        Ign_rpm_1_10_Dec = Form1.IgnRpmPoint10Map1.Value
        ' All ten rpm values are written even for points disabled by EnablePoints, because the
        ' conversion reads all ten by index.
        avrDataString = avrDataString & "0c: " _
                  & Ign_rpm_1_1_Dec & " " _
                  & Ign_rpm_1_2_Dec & " " _
                  & Ign_rpm_1_3_Dec & " " _
                  & Ign_rpm_1_4_Dec & " " _
                  & Ign_rpm_1_5_Dec & " " _
                  & Ign_rpm_1_6_Dec & " " _
                  & Ign_rpm_1_7_Dec & " " _
                  & Ign_rpm_1_8_Dec & " " _
                  & Ign_rpm_1_9_Dec & " " _
                  & Ign_rpm_1_10_Dec _
                  & " <ign rev #1>" & vbCrLf

        Dim Ign_rpm_2_1_Dec As String
        Ign_rpm_2_1_Dec = Form1.IgnRpmPoint1Map2.Value
        Dim Ign_rpm_2_2_Dec As String
        Ign_rpm_2_2_Dec = Form1.IgnRpmPoint2Map2.Value
        Dim Ign_rpm_2_3_Dec As String
        Ign_rpm_2_3_Dec = Form1.IgnRpmPoint3Map2.Value
        Dim Ign_rpm_2_4_Dec As String
        Ign_rpm_2_4_Dec = Form1.IgnRpmPoint4Map2.Value
        Dim Ign_rpm_2_5_Dec As String
        Ign_rpm_2_5_Dec = Form1.IgnRpmPoint5Map2.Value
        Dim Ign_rpm_2_6_Dec As String
        Ign_rpm_2_6_Dec = Form1.IgnRpmPoint6Map2.Value
        Dim Ign_rpm_2_7_Dec As String
        Ign_rpm_2_7_Dec = Form1.IgnRpmPoint7Map2.Value
        Dim Ign_rpm_2_8_Dec As String
        Ign_rpm_2_8_Dec = Form1.IgnRpmPoint8Map2.Value
        Dim Ign_rpm_2_9_Dec As String
        Ign_rpm_2_9_Dec = Form1.IgnRpmPoint9Map2.Value
        Dim Ign_rpm_2_10_Dec As String
        Ign_rpm_2_10_Dec = Form1.IgnRpmPoint10Map2.Value
        avrDataString = avrDataString & "0d: " _
                  & Ign_rpm_2_1_Dec & " " _
                  & Ign_rpm_2_2_Dec & " " _
                  & Ign_rpm_2_3_Dec & " " _
                  & Ign_rpm_2_4_Dec & " " _
                  & Ign_rpm_2_5_Dec & " " _
                  & Ign_rpm_2_6_Dec & " " _
                  & Ign_rpm_2_7_Dec & " " _
                  & Ign_rpm_2_8_Dec & " " _
                  & Ign_rpm_2_9_Dec & " " _
                  & Ign_rpm_2_10_Dec _
                  & " <ign rev #2>" & vbCrLf

        '*********************************************
        Dim Nr_ign_points_1_Dec As String
        Nr_ign_points_1_Dec = Form1.NrIgnPoints1.Value
        Dim Nr_ign_points_2_Dec As String
        Nr_ign_points_2_Dec = Form1.NrIgnPoints2.Value
        avrDataString = avrDataString & "0e: " _
                  & Nr_ign_points_1_Dec & " " _
                  & Nr_ign_points_2_Dec _
                  & " <nr ign points>" & vbCrLf


        Dim Shift_light_Dec As String
        ' Shift light is written as full rpm and becomes one byte after the divide by 100, so
        ' 25550 or more throws on conversion.
        Shift_light_Dec = Form1.ShiftLight.Value
        avrDataString = avrDataString & "0f: " & Shift_light_Dec _
                  & " <shift light>" & vbCrLf


        Dim Shift_kill_time_Dec As String
        Shift_kill_time_Dec = Form1.ShiftKillTime.Value
        avrDataString = avrDataString & "10: " & Shift_kill_time_Dec _
                  & " <kill time>" & vbCrLf

        Dim Ign_switch_Dec As String
        ' Written as "0" or "1" so that both CBool in ShowDataString and the Byte assignment in
        ' the conversion accept it.
        Ign_switch_Dec = "0"
        If Form1.IgnMapSwitch.Checked = True Then
            Ign_switch_Dec = "1"
        End If
        avrDataString = avrDataString & "11: " & Ign_switch_Dec _
                  & " <ign sw>" & vbCrLf

        Dim Advance_Dec As String
        ' The advance may be negative. The conversion stores value × 10 as 16-bit two's
        ' complement, so −2.5 becomes bytes 231 and 255.
        Advance_Dec = (Form1.Advance.Value * 10 / 10)
        avrDataString = avrDataString & "12: " & Advance_Dec _
                  & " <advance>" & vbCrLf

        '*********************************************
        Dim Pv_setting_nr_1_Dec As String
        ' The PV keys 13 to 22 are written from here on. CollectData_pcdi10 stops before this
        ' point.
        Pv_setting_nr_1_Dec = Form1.PvMap.Value
        avrDataString = avrDataString & "13: " & Pv_setting_nr_1_Dec _
                  & " <pv setting nr>" & vbCrLf

        Dim Pv_close_Dec As String
        ' Written as the control shows it. The conversion passes it through CInt unscaled, so any
        ' fraction is rounded away.
        Pv_close_Dec = Form1.PvClosePosition.Value
        avrDataString = avrDataString & "14: " & Pv_close_Dec _
                  & " <pv close>" & vbCrLf

        Dim Pv_open_Dec As String
        Pv_open_Dec = Form1.PvOpenPosition.Value
        avrDataString = avrDataString & "15: " & Pv_open_Dec _
                  & " <pv open>" & vbCrLf

        Dim Pv_deviation_Dec As String
        ' Deviation is written unscaled and stored as one byte, so it must round to 0..255.
        Pv_deviation_Dec = Form1.Deviation.Value
        avrDataString = avrDataString & "16: " & Pv_deviation_Dec _
                  & " <pv deviation>" & vbCrLf

        Dim Pv_test_Dec As String
        ' Written as "0" or "1", read back through CBool and stored as byte 0 or 1.
        Pv_test_Dec = "0"
        If Form1.PowerUpTest.Checked = True Then
            Pv_test_Dec = "1"
        End If
        avrDataString = avrDataString & "17: " & Pv_test_Dec _
                  & " <pv test>" & vbCrLf

        '*********************************************
        Dim Nr_pv_points_1_Dec As String
        ' Each PV point count comes from its own control, NrPvPoints1 through NrPvPoints5, in map
        ' order.
        Nr_pv_points_1_Dec = Form1.NrPvPoints1.Value
        Dim Nr_pv_points_2_Dec As String
        Nr_pv_points_2_Dec = Form1.NrPvPoints2.Value
        Dim Nr_pv_points_3_Dec As String
        Nr_pv_points_3_Dec = Form1.NrPvPoints3.Value
        Dim Nr_pv_points_4_Dec As String
        Nr_pv_points_4_Dec = Form1.NrPvPoints4.Value
        Dim Nr_pv_points_5_Dec As String
        Nr_pv_points_5_Dec = Form1.NrPvPoints5.Value
        ' Five counts on one line, matching the five indexes read for key 18.
        avrDataString = avrDataString & "18: " _
                  & Nr_pv_points_1_Dec & " " _
                  & Nr_pv_points_2_Dec & " " _
                  & Nr_pv_points_3_Dec & " " _
                  & Nr_pv_points_4_Dec & " " _
                  & Nr_pv_points_5_Dec _
                  & " <nr pv points>" & vbCrLf

        ' PV angles are written unscaled. Each must fit one byte (0..255) after rounding, or the
        ' conversion throws.
        Dim Pv_angle_1_1_Dec As String
        Pv_angle_1_1_Dec = Form1.PvAnglePoint1Map1.Value
        Dim Pv_angle_1_2_Dec As String
        Pv_angle_1_2_Dec = Form1.PvAnglePoint2Map1.Value
        Dim Pv_angle_1_3_Dec As String
        Pv_angle_1_3_Dec = Form1.PvAnglePoint3Map1.Value
        Dim Pv_angle_1_4_Dec As String
        Pv_angle_1_4_Dec = Form1.PvAnglePoint4Map1.Value
        Dim Pv_angle_1_5_Dec As String
        Pv_angle_1_5_Dec = Form1.PvAnglePoint5Map1.Value
        Dim Pv_angle_1_6_Dec As String
        Pv_angle_1_6_Dec = Form1.PvAnglePoint6Map1.Value
        Dim Pv_angle_1_7_Dec As String
        Pv_angle_1_7_Dec = Form1.PvAnglePoint7Map1.Value
        Dim Pv_angle_1_8_Dec As String
        Pv_angle_1_8_Dec = Form1.PvAnglePoint8Map1.Value
        avrDataString = avrDataString & "19: " _
                  & Pv_angle_1_1_Dec & " " _
                  & Pv_angle_1_2_Dec & " " _
                  & Pv_angle_1_3_Dec & " " _
                  & Pv_angle_1_4_Dec & " " _
                  & Pv_angle_1_5_Dec & " " _
                  & Pv_angle_1_6_Dec & " " _
                  & Pv_angle_1_7_Dec & " " _
                  & Pv_angle_1_8_Dec _
                  & " <pv angle #1>" & vbCrLf

        Dim Pv_angle_2_1_Dec As String
        Pv_angle_2_1_Dec = Form1.PvAnglePoint1Map2.Value
        Dim Pv_angle_2_2_Dec As String
        Pv_angle_2_2_Dec = Form1.PvAnglePoint2Map2.Value
        Dim Pv_angle_2_3_Dec As String
        Pv_angle_2_3_Dec = Form1.PvAnglePoint3Map2.Value
        Dim Pv_angle_2_4_Dec As String
        Pv_angle_2_4_Dec = Form1.PvAnglePoint4Map2.Value
        Dim Pv_angle_2_5_Dec As String
        Pv_angle_2_5_Dec = Form1.PvAnglePoint5Map2.Value
        Dim Pv_angle_2_6_Dec As String
        Pv_angle_2_6_Dec = Form1.PvAnglePoint6Map2.Value
        Dim Pv_angle_2_7_Dec As String
        Pv_angle_2_7_Dec = Form1.PvAnglePoint7Map2.Value
        Dim Pv_angle_2_8_Dec As String
        Pv_angle_2_8_Dec = Form1.PvAnglePoint8Map2.Value
        avrDataString = avrDataString & "1a: " _
                  & Pv_angle_2_1_Dec & " " _
                  & Pv_angle_2_2_Dec & " " _
                  & Pv_angle_2_3_Dec & " " _
                  & Pv_angle_2_4_Dec & " " _
                  & Pv_angle_2_5_Dec & " " _
                  & Pv_angle_2_6_Dec & " " _
                  & Pv_angle_2_7_Dec & " " _
                  & Pv_angle_2_8_Dec _
                  & " <pv angle #2>" & vbCrLf

        Dim Pv_angle_3_1_Dec As String
        Pv_angle_3_1_Dec = Form1.PvAnglePoint1Map3.Value
        Dim Pv_angle_3_2_Dec As String
        Pv_angle_3_2_Dec = Form1.PvAnglePoint2Map3.Value
        Dim Pv_angle_3_3_Dec As String
        Pv_angle_3_3_Dec = Form1.PvAnglePoint3Map3.Value
        Dim Pv_angle_3_4_Dec As String
        Pv_angle_3_4_Dec = Form1.PvAnglePoint4Map3.Value
        Dim Pv_angle_3_5_Dec As String
        Pv_angle_3_5_Dec = Form1.PvAnglePoint5Map3.Value
        Dim Pv_angle_3_6_Dec As String
        Pv_angle_3_6_Dec = Form1.PvAnglePoint6Map3.Value
        Dim Pv_angle_3_7_Dec As String
        Pv_angle_3_7_Dec = Form1.PvAnglePoint7Map3.Value
        Dim Pv_angle_3_8_Dec As String
        Pv_angle_3_8_Dec = Form1.PvAnglePoint8Map3.Value
        avrDataString = avrDataString & "1b: " _
                  & Pv_angle_3_1_Dec & " " _
                  & Pv_angle_3_2_Dec & " " _
                  & Pv_angle_3_3_Dec & " " _
                  & Pv_angle_3_4_Dec & " " _
                  & Pv_angle_3_5_Dec & " " _
                  & Pv_angle_3_6_Dec & " " _
                  & Pv_angle_3_7_Dec & " " _
                  & Pv_angle_3_8_Dec _
                  & " <pv angle #3>" & vbCrLf

        Dim Pv_angle_4_1_Dec As String
        Pv_angle_4_1_Dec = Form1.PvAnglePoint1Map4.Value
        Dim Pv_angle_4_2_Dec As String
        Pv_angle_4_2_Dec = Form1.PvAnglePoint2Map4.Value
        Dim Pv_angle_4_3_Dec As String
        Pv_angle_4_3_Dec = Form1.PvAnglePoint3Map4.Value
        Dim Pv_angle_4_4_Dec As String
        Pv_angle_4_4_Dec = Form1.PvAnglePoint4Map4.Value
        Dim Pv_angle_4_5_Dec As String
        Pv_angle_4_5_Dec = Form1.PvAnglePoint5Map4.Value
        Dim Pv_angle_4_6_Dec As String
        Pv_angle_4_6_Dec = Form1.PvAnglePoint6Map4.Value
        Dim Pv_angle_4_7_Dec As String
        Pv_angle_4_7_Dec = Form1.PvAnglePoint7Map4.Value
        Dim Pv_angle_4_8_Dec As String
        Pv_angle_4_8_Dec = Form1.PvAnglePoint8Map4.Value
        avrDataString = avrDataString & "1c: " _
                  & Pv_angle_4_1_Dec & " " _
                  & Pv_angle_4_2_Dec & " " _
                  & Pv_angle_4_3_Dec & " " _
                  & Pv_angle_4_4_Dec & " " _
                  & Pv_angle_4_5_Dec & " " _
                  & Pv_angle_4_6_Dec & " " _
                  & Pv_angle_4_7_Dec & " " _
                  & Pv_angle_4_8_Dec _
                  & " <pv angle #4>" & vbCrLf

        Dim Pv_angle_5_1_Dec As String
        Pv_angle_5_1_Dec = Form1.PvAnglePoint1Map5.Value
        Dim Pv_angle_5_2_Dec As String
        Pv_angle_5_2_Dec = Form1.PvAnglePoint2Map5.Value
        Dim Pv_angle_5_3_Dec As String
        Pv_angle_5_3_Dec = Form1.PvAnglePoint3Map5.Value
        Dim Pv_angle_5_4_Dec As String
        Pv_angle_5_4_Dec = Form1.PvAnglePoint4Map5.Value
        Dim Pv_angle_5_5_Dec As String
        Pv_angle_5_5_Dec = Form1.PvAnglePoint5Map5.Value
        Dim Pv_angle_5_6_Dec As String
        Pv_angle_5_6_Dec = Form1.PvAnglePoint6Map5.Value
        Dim Pv_angle_5_7_Dec As String
        Pv_angle_5_7_Dec = Form1.PvAnglePoint7Map5.Value
        Dim Pv_angle_5_8_Dec As String
        Pv_angle_5_8_Dec = Form1.PvAnglePoint8Map5.Value
        avrDataString = avrDataString & "1d: " _
                  & Pv_angle_5_1_Dec & " " _
                  & Pv_angle_5_2_Dec & " " _
                  & Pv_angle_5_3_Dec & " " _
                  & Pv_angle_5_4_Dec & " " _
                  & Pv_angle_5_5_Dec & " " _
                  & Pv_angle_5_6_Dec & " " _
                  & Pv_angle_5_7_Dec & " " _
                  & Pv_angle_5_8_Dec _
                  & " <pv angle #5>" & vbCrLf

        '*********************************************
        Dim Pv_rpm_1_1_Dec As String
        Pv_rpm_1_1_Dec = Form1.PvRpmPoint1Map1.Value
        Dim Pv_rpm_1_2_Dec As String
        Pv_rpm_1_2_Dec = Form1.PvRpmPoint2Map1.Value
        Dim Pv_rpm_1_3_Dec As String
        Pv_rpm_1_3_Dec = Form1.PvRpmPoint3Map1.Value
        Dim Pv_rpm_1_4_Dec As String
        Pv_rpm_1_4_Dec = Form1.PvRpmPoint4Map1.Value
        Dim Pv_rpm_1_5_Dec As String
        Pv_rpm_1_5_Dec = Form1.PvRpmPoint5Map1.Value
        Dim Pv_rpm_1_6_Dec As String
        Pv_rpm_1_6_Dec = Form1.PvRpmPoint6Map1.Value
        Dim Pv_rpm_1_7_Dec As String
        Pv_rpm_1_7_Dec = Form1.PvRpmPoint7Map1.Value
        Dim Pv_rpm_1_8_Dec As String
        Pv_rpm_1_8_Dec = Form1.PvRpmPoint8Map1.Value
        ' Full rpm per point. Each must stay below 25550 so that the value / 100 still fits one
        ' byte.
        avrDataString = avrDataString & "1e: " _
                  & Pv_rpm_1_1_Dec & " " _
                  & Pv_rpm_1_2_Dec & " " _
                  & Pv_rpm_1_3_Dec & " " _
                  & Pv_rpm_1_4_Dec & " " _
                  & Pv_rpm_1_5_Dec & " " _
                  & Pv_rpm_1_6_Dec & " " _
                  & Pv_rpm_1_7_Dec & " " _
                  & Pv_rpm_1_8_Dec _
                  & " <pv rev #1>" & vbCrLf

        Dim Pv_rpm_2_1_Dec As String
        Pv_rpm_2_1_Dec = Form1.PvRpmPoint1Map2.Value
        Dim Pv_rpm_2_2_Dec As String
        Pv_rpm_2_2_Dec = Form1.PvRpmPoint2Map2.Value
        Dim Pv_rpm_2_3_Dec As String
        Pv_rpm_2_3_Dec = Form1.PvRpmPoint3Map2.Value
        Dim Pv_rpm_2_4_Dec As String
        Pv_rpm_2_4_Dec = Form1.PvRpmPoint4Map2.Value
        Dim Pv_rpm_2_5_Dec As String
        Pv_rpm_2_5_Dec = Form1.PvRpmPoint5Map2.Value
        Dim Pv_rpm_2_6_Dec As String
        Pv_rpm_2_6_Dec = Form1.PvRpmPoint6Map2.Value
        Dim Pv_rpm_2_7_Dec As String
        Pv_rpm_2_7_Dec = Form1.PvRpmPoint7Map2.Value
        Dim Pv_rpm_2_8_Dec As String
        Pv_rpm_2_8_Dec = Form1.PvRpmPoint8Map2.Value
        avrDataString = avrDataString & "1f: " _
                  & Pv_rpm_2_1_Dec & " " _
                  & Pv_rpm_2_2_Dec & " " _
                  & Pv_rpm_2_3_Dec & " " _
                  & Pv_rpm_2_4_Dec & " " _
                  & Pv_rpm_2_5_Dec & " " _
                  & Pv_rpm_2_6_Dec & " " _
                  & Pv_rpm_2_7_Dec & " " _
                  & Pv_rpm_2_8_Dec _
                  & " <pv rev #2>" & vbCrLf

        Dim Pv_rpm_3_1_Dec As String
        Pv_rpm_3_1_Dec = Form1.PvRpmPoint1Map3.Value
        Dim Pv_rpm_3_2_Dec As String
        Pv_rpm_3_2_Dec = Form1.PvRpmPoint2Map3.Value
        Dim Pv_rpm_3_3_Dec As String
        Pv_rpm_3_3_Dec = Form1.PvRpmPoint3Map3.Value
        Dim Pv_rpm_3_4_Dec As String
        Pv_rpm_3_4_Dec = Form1.PvRpmPoint4Map3.Value
        Dim Pv_rpm_3_5_Dec As String
        Pv_rpm_3_5_Dec = Form1.PvRpmPoint5Map3.Value
        Dim Pv_rpm_3_6_Dec As String
        Pv_rpm_3_6_Dec = Form1.PvRpmPoint6Map3.Value
        Dim Pv_rpm_3_7_Dec As String
        Pv_rpm_3_7_Dec = Form1.PvRpmPoint7Map3.Value
        Dim Pv_rpm_3_8_Dec As String
        Pv_rpm_3_8_Dec = Form1.PvRpmPoint8Map3.Value
        avrDataString = avrDataString & "20: " _
                  & Pv_rpm_3_1_Dec & " " _
                  & Pv_rpm_3_2_Dec & " " _
                  & Pv_rpm_3_3_Dec & " " _
                  & Pv_rpm_3_4_Dec & " " _
                  & Pv_rpm_3_5_Dec & " " _
                  & Pv_rpm_3_6_Dec & " " _
                  & Pv_rpm_3_7_Dec & " " _
                  & Pv_rpm_3_8_Dec _
                  & " <pv rev #3>" & vbCrLf

        Dim Pv_rpm_4_1_Dec As String
        Pv_rpm_4_1_Dec = Form1.PvRpmPoint1Map4.Value
        Dim Pv_rpm_4_2_Dec As String
        Pv_rpm_4_2_Dec = Form1.PvRpmPoint2Map4.Value
        Dim Pv_rpm_4_3_Dec As String
        Pv_rpm_4_3_Dec = Form1.PvRpmPoint3Map4.Value
        Dim Pv_rpm_4_4_Dec As String
        Pv_rpm_4_4_Dec = Form1.PvRpmPoint4Map4.Value
        Dim Pv_rpm_4_5_Dec As String
        Pv_rpm_4_5_Dec = Form1.PvRpmPoint5Map4.Value
        Dim Pv_rpm_4_6_Dec As String
        Pv_rpm_4_6_Dec = Form1.PvRpmPoint6Map4.Value
        Dim Pv_rpm_4_7_Dec As String
        Pv_rpm_4_7_Dec = Form1.PvRpmPoint7Map4.Value
        Dim Pv_rpm_4_8_Dec As String
        Pv_rpm_4_8_Dec = Form1.PvRpmPoint8Map4.Value
        avrDataString = avrDataString & "21: " _
                  & Pv_rpm_4_1_Dec & " " _
                  & Pv_rpm_4_2_Dec & " " _
                  & Pv_rpm_4_3_Dec & " " _
                  & Pv_rpm_4_4_Dec & " " _
                  & Pv_rpm_4_5_Dec & " " _
                  & Pv_rpm_4_6_Dec & " " _
                  & Pv_rpm_4_7_Dec & " " _
                  & Pv_rpm_4_8_Dec _
                  & " <pv rev #4>" & vbCrLf

        Dim Pv_rpm_5_1_Dec As String
        Pv_rpm_5_1_Dec = Form1.PvRpmPoint1Map5.Value
        Dim Pv_rpm_5_2_Dec As String
        Pv_rpm_5_2_Dec = Form1.PvRpmPoint2Map5.Value
        Dim Pv_rpm_5_3_Dec As String
        Pv_rpm_5_3_Dec = Form1.PvRpmPoint3Map5.Value
        Dim Pv_rpm_5_4_Dec As String
        Pv_rpm_5_4_Dec = Form1.PvRpmPoint4Map5.Value
        Dim Pv_rpm_5_5_Dec As String
        Pv_rpm_5_5_Dec = Form1.PvRpmPoint5Map5.Value
        Dim Pv_rpm_5_6_Dec As String
        Pv_rpm_5_6_Dec = Form1.PvRpmPoint6Map5.Value
        Dim Pv_rpm_5_7_Dec As String
        Pv_rpm_5_7_Dec = Form1.PvRpmPoint7Map5.Value
        Dim Pv_rpm_5_8_Dec As String
        Pv_rpm_5_8_Dec = Form1.PvRpmPoint8Map5.Value
        avrDataString = avrDataString & "22: " _
                  & Pv_rpm_5_1_Dec & " " _
                  & Pv_rpm_5_2_Dec & " " _
                  & Pv_rpm_5_3_Dec & " " _
                  & Pv_rpm_5_4_Dec & " " _
                  & Pv_rpm_5_5_Dec & " " _
                  & Pv_rpm_5_6_Dec & " " _
                  & Pv_rpm_5_7_Dec & " " _
                  & Pv_rpm_5_8_Dec _
                  & " <pv rev #5>" & vbCrLf

    End Sub
    ''' <summary>
    ''' Same as CollectData_pcdi10v for keys 00 to 12. No power-valve lines are written, and
    ''' ConvertAvrStringToEepData_pcdi10 reads nothing past 12.
    ''' </summary>
    Public Sub CollectData_pcdi10()

        ' The text is started afresh with the empty 00 line, as in CollectData_pcdi10v, so
        ' afterwards only the keys written below exist.
        avrDataString = "00: " & vbCrLf

        '*********************************************
        '27x8=216 + 34 = 250 bytes
        If AvrDeviceVerTxt <> "" Then
            ' Exactly one 01 line is written; the selected product label is used when no device
            ' text is known.
            avrDataString = avrDataString & "01: " & AvrDeviceVerTxt _
                      & " <device ver>" & vbCrLf
        End If

        If AvrDeviceVerTxt = "" Then
            avrDataString = avrDataString & "01: " & Form1.LabelProductSelected.Text _
                      & " <device ver>" & vbCrLf
        End If


        ' Versions 02 to 04 are copied as they stand, and the 04 text again decides dataArray 0
        ' and 1.
        avrDataString = avrDataString & "02: " & AvrBootVer _
                  & " <boot ver>" & vbCrLf

        avrDataString = avrDataString & "03: " & AvrSoftwareVer _
                  & " <software ver>" & vbCrLf

        avrDataString = avrDataString & "04: " & AvrDataVer _
                  & " <data ver>" & vbCrLf

        Dim StaticAngle_Dec As String
        ' The text keeps degrees; tenths are formed on conversion.
        StaticAngle_Dec = Form1.StaticAngle.Value * 10 / 10
        avrDataString = avrDataString & "05: " & StaticAngle_Dec _
                  & " <static angle>" & vbCrLf

        Dim RevLimit_Dec As String
        ' Rev limit and the keys after it are written in display units.
        ' ConvertAvrStringToEepData_pcdi10 applies the same scaling and range rules as the
        ' _pcdi10V sub.
        RevLimit_Dec = Form1.RevLimit.Value
        avrDataString = avrDataString & "06: " & RevLimit_Dec _
                  & " <rev limit>" & vbCrLf

        Dim DelayComp_Dec As String
        DelayComp_Dec = Form1.DelayComp.Value
        avrDataString = avrDataString & "07: " & DelayComp_Dec _
                  & " <delay comp>" & vbCrLf

        Dim PulsesPerRev_Dec As String
        PulsesPerRev_Dec = Form1.PulsesPerRev.Value
        avrDataString = avrDataString & "08: " & PulsesPerRev_Dec _
                  & " <pulse per rev>" & vbCrLf

        Dim Ign_map_nr_Dec As String
        Ign_map_nr_Dec = Form1.IgnitionMap.Value
        avrDataString = avrDataString & "09: " & Ign_map_nr_Dec _
                  & " <ign setting nr>" & vbCrLf

        '*********************************************
        Dim Ign_Angle_1_1_Dec As String
        ' Line order and value counts here are identical to CollectData_pcdi10v up to key 12, so
        ' the same ignition controls feed both layouts.
        Ign_Angle_1_1_Dec = Form1.IgnAnglePoint1Map1.Value
        Dim Ign_Angle_1_2_Dec As String
        Ign_Angle_1_2_Dec = Form1.IgnAnglePoint2Map1.Value
        Dim Ign_Angle_1_3_Dec As String
        Ign_Angle_1_3_Dec = Form1.IgnAnglePoint3Map1.Value
        Dim Ign_Angle_1_4_Dec As String
        Ign_Angle_1_4_Dec = Form1.IgnAnglePoint4Map1.Value
        Dim Ign_Angle_1_5_Dec As String
        Ign_Angle_1_5_Dec = Form1.IgnAnglePoint5Map1.Value
        Dim Ign_Angle_1_6_Dec As String
        Ign_Angle_1_6_Dec = Form1.IgnAnglePoint6Map1.Value
        Dim Ign_Angle_1_7_Dec As String
        Ign_Angle_1_7_Dec = Form1.IgnAnglePoint7Map1.Value
        Dim Ign_Angle_1_8_Dec As String
        Ign_Angle_1_8_Dec = Form1.IgnAnglePoint8Map1.Value
        Dim Ign_Angle_1_9_Dec As String
        Ign_Angle_1_9_Dec = Form1.IgnAnglePoint9Map1.Value
        Dim Ign_Angle_1_10_Dec As String
        Ign_Angle_1_10_Dec = Form1.IgnAnglePoint10Map1.Value
        avrDataString = avrDataString & "0a: " _
                  & Ign_Angle_1_1_Dec & " " _
                  & Ign_Angle_1_2_Dec & " " _
                  & Ign_Angle_1_3_Dec & " " _
                  & Ign_Angle_1_4_Dec & " " _
                  & Ign_Angle_1_5_Dec & " " _
                  & Ign_Angle_1_6_Dec & " " _
                  & Ign_Angle_1_7_Dec & " " _
                  & Ign_Angle_1_8_Dec & " " _
                  & Ign_Angle_1_9_Dec & " " _
                  & Ign_Angle_1_10_Dec _
                  & " <ign angle #1>" & vbCrLf

        Dim Ign_Angle_2_1_Dec As String
        Ign_Angle_2_1_Dec = Form1.IgnAnglePoint1Map2.Value
        Dim Ign_Angle_2_2_Dec As String
        Ign_Angle_2_2_Dec = Form1.IgnAnglePoint2Map2.Value
        Dim Ign_Angle_2_3_Dec As String
        Ign_Angle_2_3_Dec = Form1.IgnAnglePoint3Map2.Value
        Dim Ign_Angle_2_4_Dec As String
        Ign_Angle_2_4_Dec = Form1.IgnAnglePoint4Map2.Value
        Dim Ign_Angle_2_5_Dec As String
        Ign_Angle_2_5_Dec = Form1.IgnAnglePoint5Map2.Value
        Dim Ign_Angle_2_6_Dec As String
        Ign_Angle_2_6_Dec = Form1.IgnAnglePoint6Map2.Value
        Dim Ign_Angle_2_7_Dec As String
        Ign_Angle_2_7_Dec = Form1.IgnAnglePoint7Map2.Value
        Dim Ign_Angle_2_8_Dec As String
        Ign_Angle_2_8_Dec = Form1.IgnAnglePoint8Map2.Value
        Dim Ign_Angle_2_9_Dec As String
        Ign_Angle_2_9_Dec = Form1.IgnAnglePoint9Map2.Value
        Dim Ign_Angle_2_10_Dec As String
        Ign_Angle_2_10_Dec = Form1.IgnAnglePoint10Map2.Value
        avrDataString = avrDataString & "0b: " _
                  & Ign_Angle_2_1_Dec & " " _
                  & Ign_Angle_2_2_Dec & " " _
                  & Ign_Angle_2_3_Dec & " " _
                  & Ign_Angle_2_4_Dec & " " _
                  & Ign_Angle_2_5_Dec & " " _
                  & Ign_Angle_2_6_Dec & " " _
                  & Ign_Angle_2_7_Dec & " " _
                  & Ign_Angle_2_8_Dec & " " _
                  & Ign_Angle_2_9_Dec & " " _
                  & Ign_Angle_2_10_Dec _
                  & " <ign angle #2>" & vbCrLf

        '*********************************************
        Dim Ign_rpm_1_1_Dec As String
        Ign_rpm_1_1_Dec = Form1.IgnRpmPoint1Map1.Value
        Dim Ign_rpm_1_2_Dec As String
        Ign_rpm_1_2_Dec = Form1.IgnRpmPoint2Map1.Value
        Dim Ign_rpm_1_3_Dec As String
        Ign_rpm_1_3_Dec = Form1.IgnRpmPoint3Map1.Value
        Dim Ign_rpm_1_4_Dec As String
        Ign_rpm_1_4_Dec = Form1.IgnRpmPoint4Map1.Value
        Dim Ign_rpm_1_5_Dec As String
        Ign_rpm_1_5_Dec = Form1.IgnRpmPoint5Map1.Value
        Dim Ign_rpm_1_6_Dec As String
        Ign_rpm_1_6_Dec = Form1.IgnRpmPoint6Map1.Value
        Dim Ign_rpm_1_7_Dec As String
        Ign_rpm_1_7_Dec = Form1.IgnRpmPoint7Map1.Value
        Dim Ign_rpm_1_8_Dec As String
        Ign_rpm_1_8_Dec = Form1.IgnRpmPoint8Map1.Value
        Dim Ign_rpm_1_9_Dec As String
        Ign_rpm_1_9_Dec = Form1.IgnRpmPoint9Map1.Value
        Dim Ign_rpm_1_10_Dec As String
        Ign_rpm_1_10_Dec = Form1.IgnRpmPoint10Map1.Value
        avrDataString = avrDataString & "0c: " _
                  & Ign_rpm_1_1_Dec & " " _
                  & Ign_rpm_1_2_Dec & " " _
                  & Ign_rpm_1_3_Dec & " " _
                  & Ign_rpm_1_4_Dec & " " _
                  & Ign_rpm_1_5_Dec & " " _
                  & Ign_rpm_1_6_Dec & " " _
                  & Ign_rpm_1_7_Dec & " " _
                  & Ign_rpm_1_8_Dec & " " _
                  & Ign_rpm_1_9_Dec & " " _
                  & Ign_rpm_1_10_Dec _
                  & " <ign rev #1>" & vbCrLf

        Dim Ign_rpm_2_1_Dec As String
        Ign_rpm_2_1_Dec = Form1.IgnRpmPoint1Map2.Value
        Dim Ign_rpm_2_2_Dec As String
        Ign_rpm_2_2_Dec = Form1.IgnRpmPoint2Map2.Value
        Dim Ign_rpm_2_3_Dec As String
        Ign_rpm_2_3_Dec = Form1.IgnRpmPoint3Map2.Value
        Dim Ign_rpm_2_4_Dec As String
        Ign_rpm_2_4_Dec = Form1.IgnRpmPoint4Map2.Value
        Dim Ign_rpm_2_5_Dec As String
        Ign_rpm_2_5_Dec = Form1.IgnRpmPoint5Map2.Value
        Dim Ign_rpm_2_6_Dec As String
        Ign_rpm_2_6_Dec = Form1.IgnRpmPoint6Map2.Value
        Dim Ign_rpm_2_7_Dec As String
        Ign_rpm_2_7_Dec = Form1.IgnRpmPoint7Map2.Value
        Dim Ign_rpm_2_8_Dec As String
        Ign_rpm_2_8_Dec = Form1.IgnRpmPoint8Map2.Value
        Dim Ign_rpm_2_9_Dec As String
        Ign_rpm_2_9_Dec = Form1.IgnRpmPoint9Map2.Value
        Dim Ign_rpm_2_10_Dec As String
        Ign_rpm_2_10_Dec = Form1.IgnRpmPoint10Map2.Value
        avrDataString = avrDataString & "0d: " _
                  & Ign_rpm_2_1_Dec & " " _
                  & Ign_rpm_2_2_Dec & " " _
                  & Ign_rpm_2_3_Dec & " " _
                  & Ign_rpm_2_4_Dec & " " _
                  & Ign_rpm_2_5_Dec & " " _
                  & Ign_rpm_2_6_Dec & " " _
                  & Ign_rpm_2_7_Dec & " " _
                  & Ign_rpm_2_8_Dec & " " _
                  & Ign_rpm_2_9_Dec & " " _
                  & Ign_rpm_2_10_Dec _
                  & " <ign rev #2>" & vbCrLf

        '*********************************************
        Dim Nr_ign_points_1_Dec As String
        Nr_ign_points_1_Dec = Form1.NrIgnPoints1.Value
        Dim Nr_ign_points_2_Dec As String
        Nr_ign_points_2_Dec = Form1.NrIgnPoints2.Value
        avrDataString = avrDataString & "0e: " _
                  & Nr_ign_points_1_Dec & " " _
                  & Nr_ign_points_2_Dec _
                  & " <nr ign points>" & vbCrLf


        Dim Shift_light_Dec As String
        Shift_light_Dec = Form1.ShiftLight.Value
        avrDataString = avrDataString & "0f: " & Shift_light_Dec _
                  & " <shift light>" & vbCrLf


        Dim Shift_kill_time_Dec As String
        Shift_kill_time_Dec = Form1.ShiftKillTime.Value
        avrDataString = avrDataString & "10: " & Shift_kill_time_Dec _
                  & " <kill time>" & vbCrLf

        Dim Ign_switch_Dec As String
        Ign_switch_Dec = "0"
        If Form1.IgnMapSwitch.Checked = True Then
            Ign_switch_Dec = "1"
        End If
        avrDataString = avrDataString & "11: " & Ign_switch_Dec _
                  & " <ign sw>" & vbCrLf

        Dim Advance_Dec As String
        ' May be negative; it is stored as 16-bit two's complement on conversion.
        Advance_Dec = (Form1.Advance.Value * 10 / 10)
        avrDataString = avrDataString & "12: " & Advance_Dec _
                  & " <advance>" & vbCrLf

    End Sub

    '*************************************************************************
    Public Function GetDeviceName(ByVal Device As UInt32) As String

        ' Maps a device code to its display name. Any code not listed, including 0 and the gaps
        ' between the three groups, returns "****" instead of raising an error.
        Select Case Device
            ' The codes fall into three groups: 1 to 9, 101 to 103 and 201 to 203. Each case
            ' returns a fixed label and reads no shared state.
            Case 1
                Return "VCDI-04"
            Case 2
                Return "VCDI-10"
            Case 3
                Return "VCDI-12"
            Case 4
                Return "VCDI-20"
            Case 5
                Return "VCDI-21"
            Case 6
                Return "VCDI-22"
            Case 7
                Return "VCDI-23"
            Case 8
                Return "VCDI-24"
            Case 9
                Return "VCDI-30"
            Case 101
                Return "PCDI-10"
            Case 102
                Return "PCDI-10V"
            Case 103
                Return "PCDI-11V"
            Case 201
                Return "PPV-RZ"
            Case 202
                Return "PPV-RG"
            Case 203
                Return "PPV-KR"

            Case Else
                Return "****"

        End Select

    End Function
    '*************************************************************************
    Public Sub EnablePoints()
        ' set enable points in the gui.

        If Form1.NrIgnPoints1.Value = 10 Then
            ' Enables points 5 through k of ignition map 1, where k is NrIgnPoints1, and disables
            ' the points after k up to 10. Points 1 to 4 and every map 2 control are never touched
            ' here. A count outside 4..10 matches no branch and leaves the controls as they were.
            ' Disabling a point does not clear its value, and CollectData still writes it.
            Form1.IgnRpmPoint5Map1.Enabled = True
            Form1.IgnRpmPoint6Map1.Enabled = True
            Form1.IgnRpmPoint7Map1.Enabled = True
            Form1.IgnRpmPoint8Map1.Enabled = True
            Form1.IgnRpmPoint9Map1.Enabled = True
            Form1.IgnRpmPoint10Map1.Enabled = True
            Form1.IgnAnglePoint5Map1.Enabled = True
            Form1.IgnAnglePoint6Map1.Enabled = True
            Form1.IgnAnglePoint7Map1.Enabled = True
            Form1.IgnAnglePoint8Map1.Enabled = True
            Form1.IgnAnglePoint9Map1.Enabled = True
            Form1.IgnAnglePoint10Map1.Enabled = True
        End If
        ' The If blocks are separate rather than ElseIf, but each tests a different value, so at
        ' most one of them runs per call.
        If Form1.NrIgnPoints1.Value = 9 Then
            Form1.IgnRpmPoint5Map1.Enabled = True
            Form1.IgnRpmPoint6Map1.Enabled = True
            Form1.IgnRpmPoint7Map1.Enabled = True
            Form1.IgnRpmPoint8Map1.Enabled = True
            Form1.IgnRpmPoint9Map1.Enabled = True
            ' In every branch the rpm and angle controls of a point are switched together, so a
            ' point is editable in both rows or in neither.
            Form1.IgnRpmPoint10Map1.Enabled = False
            Form1.IgnAnglePoint5Map1.Enabled = True
            Form1.IgnAnglePoint6Map1.Enabled = True
            Form1.IgnAnglePoint7Map1.Enabled = True
            Form1.IgnAnglePoint8Map1.Enabled = True
            Form1.IgnAnglePoint9Map1.Enabled = True
            Form1.IgnAnglePoint10Map1.Enabled = False
        End If
        If Form1.NrIgnPoints1.Value = 8 Then
            Form1.IgnRpmPoint5Map1.Enabled = True
            Form1.IgnRpmPoint6Map1.Enabled = True
            Form1.IgnRpmPoint7Map1.Enabled = True
            Form1.IgnRpmPoint8Map1.Enabled = True
            Form1.IgnRpmPoint9Map1.Enabled = False
            Form1.IgnRpmPoint10Map1.Enabled = False
            Form1.IgnAnglePoint5Map1.Enabled = True
            Form1.IgnAnglePoint6Map1.Enabled = True
            Form1.IgnAnglePoint7Map1.Enabled = True
            Form1.IgnAnglePoint8Map1.Enabled = True
            Form1.IgnAnglePoint9Map1.Enabled = False
            Form1.IgnAnglePoint10Map1.Enabled = False
        End If
        If Form1.NrIgnPoints1.Value = 7 Then
            Form1.IgnRpmPoint5Map1.Enabled = True
            Form1.IgnRpmPoint6Map1.Enabled = True
            Form1.IgnRpmPoint7Map1.Enabled = True
            Form1.IgnRpmPoint8Map1.Enabled = False
            Form1.IgnRpmPoint9Map1.Enabled = False
            Form1.IgnRpmPoint10Map1.Enabled = False
            Form1.IgnAnglePoint5Map1.Enabled = True
            Form1.IgnAnglePoint6Map1.Enabled = True
            Form1.IgnAnglePoint7Map1.Enabled = True
            Form1.IgnAnglePoint8Map1.Enabled = False
            Form1.IgnAnglePoint9Map1.Enabled = False
            Form1.IgnAnglePoint10Map1.Enabled = False
        End If
        If Form1.NrIgnPoints1.Value = 6 Then
            Form1.IgnRpmPoint5Map1.Enabled = True
            Form1.IgnRpmPoint6Map1.Enabled = True
            Form1.IgnRpmPoint7Map1.Enabled = False
            Form1.IgnRpmPoint8Map1.Enabled = False
            Form1.IgnRpmPoint9Map1.Enabled = False
            Form1.IgnRpmPoint10Map1.Enabled = False
            Form1.IgnAnglePoint5Map1.Enabled = True
            Form1.IgnAnglePoint6Map1.Enabled = True
            Form1.IgnAnglePoint7Map1.Enabled = False
            Form1.IgnAnglePoint8Map1.Enabled = False
            Form1.IgnAnglePoint9Map1.Enabled = False
            Form1.IgnAnglePoint10Map1.Enabled = False
        End If
        If Form1.NrIgnPoints1.Value = 5 Then
            Form1.IgnRpmPoint5Map1.Enabled = True
            Form1.IgnRpmPoint6Map1.Enabled = False
            Form1.IgnRpmPoint7Map1.Enabled = False
            Form1.IgnRpmPoint8Map1.Enabled = False
            Form1.IgnRpmPoint9Map1.Enabled = False
            Form1.IgnRpmPoint10Map1.Enabled = False
            Form1.IgnAnglePoint5Map1.Enabled = True
            Form1.IgnAnglePoint6Map1.Enabled = False
            Form1.IgnAnglePoint7Map1.Enabled = False
            Form1.IgnAnglePoint8Map1.Enabled = False
            Form1.IgnAnglePoint9Map1.Enabled = False
            Form1.IgnAnglePoint10Map1.Enabled = False
        End If
        ' At 4, points 5 to 10 are all disabled. This is the lowest count any branch handles.
        If Form1.NrIgnPoints1.Value = 4 Then
            Form1.IgnRpmPoint5Map1.Enabled = False
            Form1.IgnRpmPoint6Map1.Enabled = False
            Form1.IgnRpmPoint7Map1.Enabled = False
            Form1.IgnRpmPoint8Map1.Enabled = False
            Form1.IgnRpmPoint9Map1.Enabled = False
            Form1.IgnRpmPoint10Map1.Enabled = False
            Form1.IgnAnglePoint5Map1.Enabled = False
            Form1.IgnAnglePoint6Map1.Enabled = False
            Form1.IgnAnglePoint7Map1.Enabled = False
            Form1.IgnAnglePoint8Map1.Enabled = False
            Form1.IgnAnglePoint9Map1.Enabled = False
            Form1.IgnAnglePoint10Map1.Enabled = False
        End If

    End Sub
    '*************************************************************************

End Module
