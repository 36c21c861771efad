Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializePvTab()
        Me.IgnRpmPoint7Map1.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(495, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 13)
        Me.Label16.TabIndex = 124
        Me.Label16.Text = "Point 9"
        Me.IgnRpmPoint8Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint8Map1.Location = New System.Drawing.Point(437, 61)
        Me.IgnRpmPoint8Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint8Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint8Map1.Name = "IgnRpmPoint8Map1"
        Me.IgnRpmPoint8Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint8Map1.TabIndex = 113
        Me.IgnRpmPoint8Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint8Map1.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(434, 45)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 13)
        Me.Label17.TabIndex = 123
        Me.Label17.Text = "Point 8"
        Me.IgnRpmPoint9Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint9Map1.Location = New System.Drawing.Point(498, 61)
        Me.IgnRpmPoint9Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint9Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint9Map1.Name = "IgnRpmPoint9Map1"
        Me.IgnRpmPoint9Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint9Map1.TabIndex = 114
        Me.IgnRpmPoint9Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint9Map1.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(373, 45)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 122
        Me.Label18.Text = "Point 7"
        Me.IgnRpmPoint10Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint10Map1.Location = New System.Drawing.Point(559, 61)
        Me.IgnRpmPoint10Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint10Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint10Map1.Name = "IgnRpmPoint10Map1"
        Me.IgnRpmPoint10Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint10Map1.TabIndex = 115
        Me.IgnRpmPoint10Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint10Map1.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(312, 45)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 13)
        Me.Label19.TabIndex = 121
        Me.Label19.Text = "Point 6"
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(7, 45)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 13)
        Me.Label24.TabIndex = 116
        Me.Label24.Text = "Point 1"
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(251, 45)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 13)
        Me.Label20.TabIndex = 120
        Me.Label20.Text = "Point 5"
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(68, 45)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 13)
        Me.Label23.TabIndex = 117
        Me.Label23.Text = "Point 2"
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(190, 45)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 13)
        Me.Label21.TabIndex = 119
        Me.Label21.Text = "Point 4"
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(129, 45)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 13)
        Me.Label22.TabIndex = 118
        Me.Label22.Text = "Point 3"
        '
        'TabPvParameters
        '
        Me.TabPvParameters.Controls.Add(Me.GroupBox1)
        Me.TabPvParameters.Controls.Add(Me.Pv5Group)
        Me.TabPvParameters.Controls.Add(Me.Pv4Group)
        Me.TabPvParameters.Controls.Add(Me.Pv3Group)
        Me.TabPvParameters.Controls.Add(Me.Pv2Group)
        Me.TabPvParameters.Controls.Add(Me.Pv1Group)
        Me.TabPvParameters.Location = New System.Drawing.Point(4, 22)
        Me.TabPvParameters.Name = "TabPvParameters"
        Me.TabPvParameters.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPvParameters.Size = New System.Drawing.Size(722, 557)
        Me.TabPvParameters.TabIndex = 1
        Me.TabPvParameters.Text = "PV Parameters"
        Me.TabPvParameters.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonTestPvOpen)
        Me.GroupBox1.Controls.Add(Me.ButtonTestPvClose)
        Me.GroupBox1.Controls.Add(Me.PowerUpTest)
        Me.GroupBox1.Controls.Add(Me.Label93)
        Me.GroupBox1.Controls.Add(Me.Deviation)
        Me.GroupBox1.Controls.Add(Me.Label92)
        Me.GroupBox1.Controls.Add(Me.PvOpenPosition)
        Me.GroupBox1.Controls.Add(Me.Label91)
        Me.GroupBox1.Controls.Add(Me.PvClosePosition)
        Me.GroupBox1.Controls.Add(Me.Label90)
        Me.GroupBox1.Controls.Add(Me.PvMap)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 488)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(670, 63)
        Me.GroupBox1.TabIndex = 136
        Me.GroupBox1.TabStop = False
        '
        'ButtonTestPvOpen
        '
        Me.ButtonTestPvOpen.Location = New System.Drawing.Point(509, 38)
        Me.ButtonTestPvOpen.Name = "ButtonTestPvOpen"
        Me.ButtonTestPvOpen.Size = New System.Drawing.Size(65, 20)
        Me.ButtonTestPvOpen.TabIndex = 172
        Me.ButtonTestPvOpen.Text = "Test Open"
        Me.ButtonTestPvOpen.UseVisualStyleBackColor = True
        '
        'ButtonTestPvClose
        '
        Me.ButtonTestPvClose.Location = New System.Drawing.Point(510, 12)
        Me.ButtonTestPvClose.Name = "ButtonTestPvClose"
        Me.ButtonTestPvClose.Size = New System.Drawing.Size(65, 20)
        Me.ButtonTestPvClose.TabIndex = 171
        Me.ButtonTestPvClose.Text = "Test Close"
        Me.ButtonTestPvClose.UseVisualStyleBackColor = True
        '
        'PowerUpTest
        '
        Me.PowerUpTest.AutoSize = True
        Me.PowerUpTest.Checked = True
        Me.PowerUpTest.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PowerUpTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PowerUpTest.Location = New System.Drawing.Point(28, 13)
        Me.PowerUpTest.Name = "PowerUpTest"
        Me.PowerUpTest.Size = New System.Drawing.Size(108, 17)
        Me.PowerUpTest.TabIndex = 170
        Me.PowerUpTest.Text = "Power-up Test"
        Me.PowerUpTest.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label93.Location = New System.Drawing.Point(234, 40)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(76, 13)
        Me.Label93.TabIndex = 169
        Me.Label93.Text = "Deviation +-"
        '
        'Deviation
        '
        Me.Deviation.Location = New System.Drawing.Point(173, 38)
        Me.Deviation.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Deviation.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Deviation.Name = "Deviation"
        Me.Deviation.Size = New System.Drawing.Size(55, 20)
        Me.Deviation.TabIndex = 168
        Me.Deviation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Deviation.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label92.Location = New System.Drawing.Point(417, 40)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(86, 13)
        Me.Label92.TabIndex = 167
        Me.Label92.Text = "Open Position"
        '
        'PvOpenPosition
        '
        Me.PvOpenPosition.Location = New System.Drawing.Point(356, 38)
        Me.PvOpenPosition.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.PvOpenPosition.Name = "PvOpenPosition"
        Me.PvOpenPosition.Size = New System.Drawing.Size(55, 20)
        Me.PvOpenPosition.TabIndex = 166
        Me.PvOpenPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvOpenPosition.Value = New Decimal(New Integer() {512, 0, 0, 0})
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label91.Location = New System.Drawing.Point(417, 14)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(87, 13)
        Me.Label91.TabIndex = 165
        Me.Label91.Text = "Close Position"
        '
        'PvClosePosition
        '
        Me.PvClosePosition.Location = New System.Drawing.Point(356, 12)
        Me.PvClosePosition.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.PvClosePosition.Name = "PvClosePosition"
        Me.PvClosePosition.Size = New System.Drawing.Size(55, 20)
        Me.PvClosePosition.TabIndex = 164
        Me.PvClosePosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvClosePosition.Value = New Decimal(New Integer() {240, 0, 0, 0})
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label90.Location = New System.Drawing.Point(234, 14)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(91, 13)
        Me.Label90.TabIndex = 163
        Me.Label90.Text = "Select PV Map"
        '
        'PvMap
        '
        Me.PvMap.Location = New System.Drawing.Point(173, 12)
        Me.PvMap.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.PvMap.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PvMap.Name = "PvMap"
        Me.PvMap.Size = New System.Drawing.Size(55, 20)
        Me.PvMap.TabIndex = 162
        Me.PvMap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvMap.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Pv5Group
        '
        Me.Pv5Group.Controls.Add(Me.PvAnglePoint8Map5)
        Me.Pv5Group.Controls.Add(Me.PvAnglePoint7Map5)
        Me.Pv5Group.Controls.Add(Me.PvAnglePoint6Map5)
        Me.Pv5Group.Controls.Add(Me.PvAnglePoint5Map5)
        Me.Pv5Group.Controls.Add(Me.PvAnglePoint4Map5)
        Me.Pv5Group.Controls.Add(Me.PvAnglePoint3Map5)
        Me.Pv5Group.Controls.Add(Me.PvAnglePoint2Map5)
        Me.Pv5Group.Controls.Add(Me.NrPvPoints5)
        Me.Pv5Group.Controls.Add(Me.Label71)
        Me.Pv5Group.Controls.Add(Me.PvRpmPoint6Map5)
        Me.Pv5Group.Controls.Add(Me.Label72)
        Me.Pv5Group.Controls.Add(Me.Label73)
        Me.Pv5Group.Controls.Add(Me.PvRpmPoint1Map5)
        Me.Pv5Group.Controls.Add(Me.PvRpmPoint2Map5)
        Me.Pv5Group.Controls.Add(Me.PvRpmPoint3Map5)
        Me.Pv5Group.Controls.Add(Me.PvRpmPoint4Map5)
        Me.Pv5Group.Controls.Add(Me.PvAnglePoint1Map5)
        Me.Pv5Group.Controls.Add(Me.PvRpmPoint5Map5)
        Me.Pv5Group.Controls.Add(Me.PvRpmPoint7Map5)
        Me.Pv5Group.Controls.Add(Me.PvRpmPoint8Map5)
        Me.Pv5Group.Controls.Add(Me.Label74)
        Me.Pv5Group.Controls.Add(Me.Label75)
        Me.Pv5Group.Controls.Add(Me.Label76)
        Me.Pv5Group.Controls.Add(Me.Label77)
        Me.Pv5Group.Controls.Add(Me.Label78)
        Me.Pv5Group.Controls.Add(Me.Label79)
        Me.Pv5Group.Controls.Add(Me.Label80)
        Me.Pv5Group.Controls.Add(Me.Label81)
        Me.Pv5Group.Location = New System.Drawing.Point(6, 392)
        Me.Pv5Group.Name = "Pv5Group"
        Me.Pv5Group.Size = New System.Drawing.Size(670, 90)
        Me.Pv5Group.TabIndex = 134
        Me.Pv5Group.TabStop = False
        Me.Pv5Group.Text = "PV Map #5"
        '
        'PvAnglePoint8Map5
        '
        Me.PvAnglePoint8Map5.Location = New System.Drawing.Point(539, 58)
        Me.PvAnglePoint8Map5.Name = "PvAnglePoint8Map5"
        Me.PvAnglePoint8Map5.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint8Map5.TabIndex = 133
        Me.PvAnglePoint8Map5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvAnglePoint8Map5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'PvAnglePoint7Map5
        '
        Me.PvAnglePoint7Map5.Location = New System.Drawing.Point(478, 58)
        Me.PvAnglePoint7Map5.Name = "PvAnglePoint7Map5"
        Me.PvAnglePoint7Map5.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint7Map5.TabIndex = 132
        Me.PvAnglePoint7Map5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvAnglePoint7Map5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'PvAnglePoint6Map5
        '
        Me.PvAnglePoint6Map5.Location = New System.Drawing.Point(417, 58)
        Me.PvAnglePoint6Map5.Name = "PvAnglePoint6Map5"
        Me.PvAnglePoint6Map5.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint6Map5.TabIndex = 131
        Me.PvAnglePoint6Map5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvAnglePoint6Map5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'PvAnglePoint5Map5
        '
        Me.PvAnglePoint5Map5.Location = New System.Drawing.Point(356, 58)
        Me.PvAnglePoint5Map5.Name = "PvAnglePoint5Map5"
        Me.PvAnglePoint5Map5.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint5Map5.TabIndex = 130
        Me.PvAnglePoint5Map5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvAnglePoint4Map5
        '
        Me.PvAnglePoint4Map5.Location = New System.Drawing.Point(295, 58)
        Me.PvAnglePoint4Map5.Name = "PvAnglePoint4Map5"
        Me.PvAnglePoint4Map5.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint4Map5.TabIndex = 129
        Me.PvAnglePoint4Map5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvAnglePoint3Map5
        '
        Me.PvAnglePoint3Map5.Location = New System.Drawing.Point(234, 58)
        Me.PvAnglePoint3Map5.Name = "PvAnglePoint3Map5"
        Me.PvAnglePoint3Map5.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint3Map5.TabIndex = 128
        Me.PvAnglePoint3Map5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvAnglePoint2Map5
        '
        Me.PvAnglePoint2Map5.Location = New System.Drawing.Point(173, 58)
        Me.PvAnglePoint2Map5.Name = "PvAnglePoint2Map5"
        Me.PvAnglePoint2Map5.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint2Map5.TabIndex = 127
        Me.PvAnglePoint2Map5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NrPvPoints5
        '
        Me.NrPvPoints5.Location = New System.Drawing.Point(28, 58)
        Me.NrPvPoints5.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NrPvPoints5.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NrPvPoints5.Name = "NrPvPoints5"
        Me.NrPvPoints5.Size = New System.Drawing.Size(55, 20)
        Me.NrPvPoints5.TabIndex = 72
        Me.NrPvPoints5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NrPvPoints5.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.Location = New System.Drawing.Point(25, 39)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(65, 13)
        Me.Label71.TabIndex = 73
        Me.Label71.Text = "Nr. of Points"
        '
        'PvRpmPoint6Map5
        '
        Me.PvRpmPoint6Map5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint6Map5.Location = New System.Drawing.Point(417, 32)
        Me.PvRpmPoint6Map5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint6Map5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint6Map5.Name = "PvRpmPoint6Map5"
        Me.PvRpmPoint6Map5.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint6Map5.TabIndex = 111
        Me.PvRpmPoint6Map5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint6Map5.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label72.Location = New System.Drawing.Point(600, 34)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(34, 13)
        Me.Label72.TabIndex = 104
        Me.Label72.Text = "RPM"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label73.Location = New System.Drawing.Point(600, 60)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(16, 13)
        Me.Label73.TabIndex = 105
        Me.Label73.Text = "%"
        '
        'PvRpmPoint1Map5
        '
        Me.PvRpmPoint1Map5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint1Map5.Location = New System.Drawing.Point(112, 32)
        Me.PvRpmPoint1Map5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint1Map5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint1Map5.Name = "PvRpmPoint1Map5"
        Me.PvRpmPoint1Map5.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint1Map5.TabIndex = 106
        Me.PvRpmPoint1Map5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint1Map5.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'PvRpmPoint2Map5
        '
        Me.PvRpmPoint2Map5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint2Map5.Location = New System.Drawing.Point(173, 32)
        Me.PvRpmPoint2Map5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint2Map5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint2Map5.Name = "PvRpmPoint2Map5"
        Me.PvRpmPoint2Map5.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint2Map5.TabIndex = 107
        Me.PvRpmPoint2Map5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint2Map5.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'PvRpmPoint3Map5
        '
        Me.PvRpmPoint3Map5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint3Map5.Location = New System.Drawing.Point(234, 32)
        Me.PvRpmPoint3Map5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint3Map5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint3Map5.Name = "PvRpmPoint3Map5"
        Me.PvRpmPoint3Map5.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint3Map5.TabIndex = 108
        Me.PvRpmPoint3Map5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint3Map5.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'PvRpmPoint4Map5
        '
        Me.PvRpmPoint4Map5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint4Map5.Location = New System.Drawing.Point(295, 32)
        Me.PvRpmPoint4Map5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint4Map5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint4Map5.Name = "PvRpmPoint4Map5"
        Me.PvRpmPoint4Map5.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint4Map5.TabIndex = 109
        Me.PvRpmPoint4Map5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint4Map5.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'PvAnglePoint1Map5
        '
        Me.PvAnglePoint1Map5.Location = New System.Drawing.Point(112, 58)
        Me.PvAnglePoint1Map5.Name = "PvAnglePoint1Map5"
        Me.PvAnglePoint1Map5.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint1Map5.TabIndex = 126
        Me.PvAnglePoint1Map5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvRpmPoint5Map5
        '
        Me.PvRpmPoint5Map5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint5Map5.Location = New System.Drawing.Point(356, 32)
        Me.PvRpmPoint5Map5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint5Map5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint5Map5.Name = "PvRpmPoint5Map5"
        Me.PvRpmPoint5Map5.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint5Map5.TabIndex = 110
        Me.PvRpmPoint5Map5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint5Map5.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'PvRpmPoint7Map5
        '
        Me.PvRpmPoint7Map5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint7Map5.Location = New System.Drawing.Point(478, 32)
        Me.PvRpmPoint7Map5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint7Map5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint7Map5.Name = "PvRpmPoint7Map5"
        Me.PvRpmPoint7Map5.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint7Map5.TabIndex = 112
        Me.PvRpmPoint7Map5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint7Map5.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'PvRpmPoint8Map5
        '
        Me.PvRpmPoint8Map5.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint8Map5.Location = New System.Drawing.Point(539, 32)
        Me.PvRpmPoint8Map5.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint8Map5.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint8Map5.Name = "PvRpmPoint8Map5"
        Me.PvRpmPoint8Map5.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint8Map5.TabIndex = 113
        Me.PvRpmPoint8Map5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint8Map5.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(536, 16)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(40, 13)
        Me.Label74.TabIndex = 123
        Me.Label74.Text = "Point 8"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(475, 16)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(40, 13)
        Me.Label75.TabIndex = 122
        Me.Label75.Text = "Point 7"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(414, 16)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(40, 13)
        Me.Label76.TabIndex = 121
        Me.Label76.Text = "Point 6"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(109, 16)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(40, 13)
        Me.Label77.TabIndex = 116
        Me.Label77.Text = "Point 1"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(353, 16)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(40, 13)
        Me.Label78.TabIndex = 120
        Me.Label78.Text = "Point 5"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(170, 16)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(40, 13)
        Me.Label79.TabIndex = 117
        Me.Label79.Text = "Point 2"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(292, 16)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(40, 13)
        Me.Label80.TabIndex = 119
        Me.Label80.Text = "Point 4"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(231, 16)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(40, 13)
        Me.Label81.TabIndex = 118
        Me.Label81.Text = "Point 3"
        '
        'Pv4Group
        '
        Me.Pv4Group.Controls.Add(Me.PvAnglePoint8Map4)
        Me.Pv4Group.Controls.Add(Me.PvAnglePoint7Map4)
        Me.Pv4Group.Controls.Add(Me.PvAnglePoint6Map4)
        Me.Pv4Group.Controls.Add(Me.PvAnglePoint5Map4)
        Me.Pv4Group.Controls.Add(Me.PvAnglePoint4Map4)
        Me.Pv4Group.Controls.Add(Me.PvAnglePoint3Map4)
        Me.Pv4Group.Controls.Add(Me.PvAnglePoint2Map4)
        Me.Pv4Group.Controls.Add(Me.NrPvPoints4)
        Me.Pv4Group.Controls.Add(Me.Label60)
        Me.Pv4Group.Controls.Add(Me.PvRpmPoint6Map4)
        Me.Pv4Group.Controls.Add(Me.Label61)
        Me.Pv4Group.Controls.Add(Me.Label62)
        Me.Pv4Group.Controls.Add(Me.PvRpmPoint1Map4)
        Me.Pv4Group.Controls.Add(Me.PvRpmPoint2Map4)
        Me.Pv4Group.Controls.Add(Me.PvRpmPoint3Map4)
        Me.Pv4Group.Controls.Add(Me.PvRpmPoint4Map4)
        Me.Pv4Group.Controls.Add(Me.PvAnglePoint1Map4)
        Me.Pv4Group.Controls.Add(Me.PvRpmPoint5Map4)
        Me.Pv4Group.Controls.Add(Me.PvRpmPoint7Map4)
        Me.Pv4Group.Controls.Add(Me.PvRpmPoint8Map4)
        Me.Pv4Group.Controls.Add(Me.Label63)
        Me.Pv4Group.Controls.Add(Me.Label64)
        Me.Pv4Group.Controls.Add(Me.Label65)
        Me.Pv4Group.Controls.Add(Me.Label66)
        Me.Pv4Group.Controls.Add(Me.Label67)
        Me.Pv4Group.Controls.Add(Me.Label68)
        Me.Pv4Group.Controls.Add(Me.Label69)
        Me.Pv4Group.Controls.Add(Me.Label70)
        Me.Pv4Group.Location = New System.Drawing.Point(6, 296)
        Me.Pv4Group.Name = "Pv4Group"
        Me.Pv4Group.Size = New System.Drawing.Size(670, 90)
        Me.Pv4Group.TabIndex = 134
        Me.Pv4Group.TabStop = False
        Me.Pv4Group.Text = "PV Map #4"
        '
        'PvAnglePoint8Map4
        '
        Me.PvAnglePoint8Map4.Location = New System.Drawing.Point(539, 58)
        Me.PvAnglePoint8Map4.Name = "PvAnglePoint8Map4"
        Me.PvAnglePoint8Map4.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint8Map4.TabIndex = 133
        Me.PvAnglePoint8Map4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvAnglePoint8Map4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'PvAnglePoint7Map4
        '
        Me.PvAnglePoint7Map4.Location = New System.Drawing.Point(478, 58)
        Me.PvAnglePoint7Map4.Name = "PvAnglePoint7Map4"
        Me.PvAnglePoint7Map4.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint7Map4.TabIndex = 132
        Me.PvAnglePoint7Map4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvAnglePoint7Map4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'PvAnglePoint6Map4
        '
        Me.PvAnglePoint6Map4.Location = New System.Drawing.Point(417, 58)
        Me.PvAnglePoint6Map4.Name = "PvAnglePoint6Map4"
        Me.PvAnglePoint6Map4.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint6Map4.TabIndex = 131
        Me.PvAnglePoint6Map4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvAnglePoint6Map4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'PvAnglePoint5Map4
        '
        Me.PvAnglePoint5Map4.Location = New System.Drawing.Point(356, 58)
        Me.PvAnglePoint5Map4.Name = "PvAnglePoint5Map4"
        Me.PvAnglePoint5Map4.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint5Map4.TabIndex = 130
        Me.PvAnglePoint5Map4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvAnglePoint4Map4
        '
        Me.PvAnglePoint4Map4.Location = New System.Drawing.Point(295, 58)
        Me.PvAnglePoint4Map4.Name = "PvAnglePoint4Map4"
        Me.PvAnglePoint4Map4.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint4Map4.TabIndex = 129
        Me.PvAnglePoint4Map4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvAnglePoint3Map4
        '
        Me.PvAnglePoint3Map4.Location = New System.Drawing.Point(234, 58)
        Me.PvAnglePoint3Map4.Name = "PvAnglePoint3Map4"
        Me.PvAnglePoint3Map4.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint3Map4.TabIndex = 128
        Me.PvAnglePoint3Map4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvAnglePoint2Map4
        '
        Me.PvAnglePoint2Map4.Location = New System.Drawing.Point(173, 58)
        Me.PvAnglePoint2Map4.Name = "PvAnglePoint2Map4"
        Me.PvAnglePoint2Map4.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint2Map4.TabIndex = 127
        Me.PvAnglePoint2Map4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NrPvPoints4
        '
        Me.NrPvPoints4.Location = New System.Drawing.Point(28, 58)
        Me.NrPvPoints4.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NrPvPoints4.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NrPvPoints4.Name = "NrPvPoints4"
        Me.NrPvPoints4.Size = New System.Drawing.Size(55, 20)
        Me.NrPvPoints4.TabIndex = 72
        Me.NrPvPoints4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NrPvPoints4.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label60.Location = New System.Drawing.Point(25, 42)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(65, 13)
        Me.Label60.TabIndex = 73
        Me.Label60.Text = "Nr. of Points"
        '
        'PvRpmPoint6Map4
        '
        Me.PvRpmPoint6Map4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint6Map4.Location = New System.Drawing.Point(417, 32)
        Me.PvRpmPoint6Map4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint6Map4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint6Map4.Name = "PvRpmPoint6Map4"
        Me.PvRpmPoint6Map4.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint6Map4.TabIndex = 111
        Me.PvRpmPoint6Map4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint6Map4.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label61.Location = New System.Drawing.Point(600, 34)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(34, 13)
        Me.Label61.TabIndex = 104
        Me.Label61.Text = "RPM"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label62.Location = New System.Drawing.Point(600, 60)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(16, 13)
        Me.Label62.TabIndex = 105
        Me.Label62.Text = "%"
        '
        'PvRpmPoint1Map4
        '
        Me.PvRpmPoint1Map4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint1Map4.Location = New System.Drawing.Point(112, 32)
        Me.PvRpmPoint1Map4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint1Map4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint1Map4.Name = "PvRpmPoint1Map4"
        Me.PvRpmPoint1Map4.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint1Map4.TabIndex = 106
        Me.PvRpmPoint1Map4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint1Map4.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'PvRpmPoint2Map4
        '
        Me.PvRpmPoint2Map4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint2Map4.Location = New System.Drawing.Point(173, 32)
        Me.PvRpmPoint2Map4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint2Map4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint2Map4.Name = "PvRpmPoint2Map4"
        Me.PvRpmPoint2Map4.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint2Map4.TabIndex = 107
        Me.PvRpmPoint2Map4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint2Map4.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'PvRpmPoint3Map4
        '
        Me.PvRpmPoint3Map4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint3Map4.Location = New System.Drawing.Point(234, 32)
        Me.PvRpmPoint3Map4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint3Map4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint3Map4.Name = "PvRpmPoint3Map4"
        Me.PvRpmPoint3Map4.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint3Map4.TabIndex = 108
        Me.PvRpmPoint3Map4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint3Map4.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'PvRpmPoint4Map4
        '
        Me.PvRpmPoint4Map4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint4Map4.Location = New System.Drawing.Point(295, 32)
        Me.PvRpmPoint4Map4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint4Map4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint4Map4.Name = "PvRpmPoint4Map4"
        Me.PvRpmPoint4Map4.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint4Map4.TabIndex = 109
        Me.PvRpmPoint4Map4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint4Map4.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'PvAnglePoint1Map4
        '
        Me.PvAnglePoint1Map4.Location = New System.Drawing.Point(112, 58)
        Me.PvAnglePoint1Map4.Name = "PvAnglePoint1Map4"
        Me.PvAnglePoint1Map4.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint1Map4.TabIndex = 126
        Me.PvAnglePoint1Map4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvRpmPoint5Map4
        '
        Me.PvRpmPoint5Map4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint5Map4.Location = New System.Drawing.Point(356, 32)
        Me.PvRpmPoint5Map4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint5Map4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint5Map4.Name = "PvRpmPoint5Map4"
        Me.PvRpmPoint5Map4.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint5Map4.TabIndex = 110
    End Sub
End Class
