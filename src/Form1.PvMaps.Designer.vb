Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializePvMaps()
        '
        'PvRpmPoint5Map4
        '
        Me.PvRpmPoint5Map4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint5Map4.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'PvRpmPoint7Map4
        '
        Me.PvRpmPoint7Map4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint7Map4.Location = New System.Drawing.Point(478, 32)
        Me.PvRpmPoint7Map4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint7Map4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint7Map4.Name = "PvRpmPoint7Map4"
        Me.PvRpmPoint7Map4.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint7Map4.TabIndex = 112
        Me.PvRpmPoint7Map4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint7Map4.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'PvRpmPoint8Map4
        '
        Me.PvRpmPoint8Map4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint8Map4.Location = New System.Drawing.Point(539, 32)
        Me.PvRpmPoint8Map4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint8Map4.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint8Map4.Name = "PvRpmPoint8Map4"
        Me.PvRpmPoint8Map4.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint8Map4.TabIndex = 113
        Me.PvRpmPoint8Map4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint8Map4.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(536, 16)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(40, 13)
        Me.Label63.TabIndex = 123
        Me.Label63.Text = "Point 8"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(475, 16)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(40, 13)
        Me.Label64.TabIndex = 122
        Me.Label64.Text = "Point 7"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(414, 16)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(40, 13)
        Me.Label65.TabIndex = 121
        Me.Label65.Text = "Point 6"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(109, 16)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(40, 13)
        Me.Label66.TabIndex = 116
        Me.Label66.Text = "Point 1"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(353, 16)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(40, 13)
        Me.Label67.TabIndex = 120
        Me.Label67.Text = "Point 5"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(170, 16)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(40, 13)
        Me.Label68.TabIndex = 117
        Me.Label68.Text = "Point 2"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(292, 16)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(40, 13)
        Me.Label69.TabIndex = 119
        Me.Label69.Text = "Point 4"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(231, 16)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(40, 13)
        Me.Label70.TabIndex = 118
        Me.Label70.Text = "Point 3"
        '
        'Pv3Group
        '
        Me.Pv3Group.Controls.Add(Me.PvAnglePoint8Map3)
        Me.Pv3Group.Controls.Add(Me.PvAnglePoint7Map3)
        Me.Pv3Group.Controls.Add(Me.PvAnglePoint6Map3)
        Me.Pv3Group.Controls.Add(Me.PvAnglePoint5Map3)
        Me.Pv3Group.Controls.Add(Me.PvAnglePoint4Map3)
        Me.Pv3Group.Controls.Add(Me.PvAnglePoint3Map3)
        Me.Pv3Group.Controls.Add(Me.PvAnglePoint2Map3)
        Me.Pv3Group.Controls.Add(Me.NrPvPoints3)
        Me.Pv3Group.Controls.Add(Me.Label12)
        Me.Pv3Group.Controls.Add(Me.PvRpmPoint6Map3)
        Me.Pv3Group.Controls.Add(Me.Label14)
        Me.Pv3Group.Controls.Add(Me.Label43)
        Me.Pv3Group.Controls.Add(Me.PvRpmPoint1Map3)
        Me.Pv3Group.Controls.Add(Me.PvRpmPoint2Map3)
        Me.Pv3Group.Controls.Add(Me.PvRpmPoint3Map3)
        Me.Pv3Group.Controls.Add(Me.PvRpmPoint4Map3)
        Me.Pv3Group.Controls.Add(Me.PvAnglePoint1Map3)
        Me.Pv3Group.Controls.Add(Me.PvRpmPoint5Map3)
        Me.Pv3Group.Controls.Add(Me.PvRpmPoint7Map3)
        Me.Pv3Group.Controls.Add(Me.PvRpmPoint8Map3)
        Me.Pv3Group.Controls.Add(Me.Label44)
        Me.Pv3Group.Controls.Add(Me.Label53)
        Me.Pv3Group.Controls.Add(Me.Label54)
        Me.Pv3Group.Controls.Add(Me.Label55)
        Me.Pv3Group.Controls.Add(Me.Label56)
        Me.Pv3Group.Controls.Add(Me.Label57)
        Me.Pv3Group.Controls.Add(Me.Label58)
        Me.Pv3Group.Controls.Add(Me.Label59)
        Me.Pv3Group.Location = New System.Drawing.Point(6, 200)
        Me.Pv3Group.Name = "Pv3Group"
        Me.Pv3Group.Size = New System.Drawing.Size(670, 90)
        Me.Pv3Group.TabIndex = 135
        Me.Pv3Group.TabStop = False
        Me.Pv3Group.Text = "PV Map #3"
        '
        'PvAnglePoint8Map3
        '
        Me.PvAnglePoint8Map3.Location = New System.Drawing.Point(539, 58)
        Me.PvAnglePoint8Map3.Name = "PvAnglePoint8Map3"
        Me.PvAnglePoint8Map3.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint8Map3.TabIndex = 133
        Me.PvAnglePoint8Map3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvAnglePoint8Map3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'PvAnglePoint7Map3
        '
        Me.PvAnglePoint7Map3.Location = New System.Drawing.Point(478, 58)
        Me.PvAnglePoint7Map3.Name = "PvAnglePoint7Map3"
        Me.PvAnglePoint7Map3.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint7Map3.TabIndex = 132
        Me.PvAnglePoint7Map3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvAnglePoint7Map3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'PvAnglePoint6Map3
        '
        Me.PvAnglePoint6Map3.Location = New System.Drawing.Point(417, 58)
        Me.PvAnglePoint6Map3.Name = "PvAnglePoint6Map3"
        Me.PvAnglePoint6Map3.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint6Map3.TabIndex = 131
        Me.PvAnglePoint6Map3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvAnglePoint6Map3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'PvAnglePoint5Map3
        '
        Me.PvAnglePoint5Map3.Location = New System.Drawing.Point(356, 58)
        Me.PvAnglePoint5Map3.Name = "PvAnglePoint5Map3"
        Me.PvAnglePoint5Map3.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint5Map3.TabIndex = 130
        Me.PvAnglePoint5Map3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvAnglePoint4Map3
        '
        Me.PvAnglePoint4Map3.Location = New System.Drawing.Point(295, 58)
        Me.PvAnglePoint4Map3.Name = "PvAnglePoint4Map3"
        Me.PvAnglePoint4Map3.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint4Map3.TabIndex = 129
        Me.PvAnglePoint4Map3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvAnglePoint4Map3.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'PvAnglePoint3Map3
        '
        Me.PvAnglePoint3Map3.Location = New System.Drawing.Point(234, 58)
        Me.PvAnglePoint3Map3.Name = "PvAnglePoint3Map3"
        Me.PvAnglePoint3Map3.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint3Map3.TabIndex = 128
        Me.PvAnglePoint3Map3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvAnglePoint2Map3
        '
        Me.PvAnglePoint2Map3.Location = New System.Drawing.Point(173, 58)
        Me.PvAnglePoint2Map3.Name = "PvAnglePoint2Map3"
        Me.PvAnglePoint2Map3.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint2Map3.TabIndex = 127
        Me.PvAnglePoint2Map3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NrPvPoints3
        '
        Me.NrPvPoints3.Location = New System.Drawing.Point(28, 58)
        Me.NrPvPoints3.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NrPvPoints3.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NrPvPoints3.Name = "NrPvPoints3"
        Me.NrPvPoints3.Size = New System.Drawing.Size(55, 20)
        Me.NrPvPoints3.TabIndex = 72
        Me.NrPvPoints3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NrPvPoints3.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(25, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 13)
        Me.Label12.TabIndex = 73
        Me.Label12.Text = "Nr. of Points"
        '
        'PvRpmPoint6Map3
        '
        Me.PvRpmPoint6Map3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint6Map3.Location = New System.Drawing.Point(417, 32)
        Me.PvRpmPoint6Map3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint6Map3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint6Map3.Name = "PvRpmPoint6Map3"
        Me.PvRpmPoint6Map3.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint6Map3.TabIndex = 111
        Me.PvRpmPoint6Map3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint6Map3.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(600, 34)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 13)
        Me.Label14.TabIndex = 104
        Me.Label14.Text = "RPM"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label43.Location = New System.Drawing.Point(600, 60)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(16, 13)
        Me.Label43.TabIndex = 105
        Me.Label43.Text = "%"
        '
        'PvRpmPoint1Map3
        '
        Me.PvRpmPoint1Map3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint1Map3.Location = New System.Drawing.Point(112, 32)
        Me.PvRpmPoint1Map3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint1Map3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint1Map3.Name = "PvRpmPoint1Map3"
        Me.PvRpmPoint1Map3.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint1Map3.TabIndex = 106
        Me.PvRpmPoint1Map3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint1Map3.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'PvRpmPoint2Map3
        '
        Me.PvRpmPoint2Map3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint2Map3.Location = New System.Drawing.Point(173, 32)
        Me.PvRpmPoint2Map3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint2Map3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint2Map3.Name = "PvRpmPoint2Map3"
        Me.PvRpmPoint2Map3.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint2Map3.TabIndex = 107
        Me.PvRpmPoint2Map3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint2Map3.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'PvRpmPoint3Map3
        '
        Me.PvRpmPoint3Map3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint3Map3.Location = New System.Drawing.Point(234, 32)
        Me.PvRpmPoint3Map3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint3Map3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint3Map3.Name = "PvRpmPoint3Map3"
        Me.PvRpmPoint3Map3.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint3Map3.TabIndex = 108
        Me.PvRpmPoint3Map3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint3Map3.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'PvRpmPoint4Map3
        '
        Me.PvRpmPoint4Map3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint4Map3.Location = New System.Drawing.Point(295, 32)
        Me.PvRpmPoint4Map3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint4Map3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint4Map3.Name = "PvRpmPoint4Map3"
        Me.PvRpmPoint4Map3.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint4Map3.TabIndex = 109
        Me.PvRpmPoint4Map3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint4Map3.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'PvAnglePoint1Map3
        '
        Me.PvAnglePoint1Map3.Location = New System.Drawing.Point(112, 58)
        Me.PvAnglePoint1Map3.Name = "PvAnglePoint1Map3"
        Me.PvAnglePoint1Map3.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint1Map3.TabIndex = 126
        Me.PvAnglePoint1Map3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvRpmPoint5Map3
        '
        Me.PvRpmPoint5Map3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint5Map3.Location = New System.Drawing.Point(356, 32)
        Me.PvRpmPoint5Map3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint5Map3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint5Map3.Name = "PvRpmPoint5Map3"
        Me.PvRpmPoint5Map3.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint5Map3.TabIndex = 110
        Me.PvRpmPoint5Map3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint5Map3.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'PvRpmPoint7Map3
        '
        Me.PvRpmPoint7Map3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint7Map3.Location = New System.Drawing.Point(478, 32)
        Me.PvRpmPoint7Map3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint7Map3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint7Map3.Name = "PvRpmPoint7Map3"
        Me.PvRpmPoint7Map3.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint7Map3.TabIndex = 112
        Me.PvRpmPoint7Map3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint7Map3.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'PvRpmPoint8Map3
        '
        Me.PvRpmPoint8Map3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint8Map3.Location = New System.Drawing.Point(539, 32)
        Me.PvRpmPoint8Map3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint8Map3.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint8Map3.Name = "PvRpmPoint8Map3"
        Me.PvRpmPoint8Map3.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint8Map3.TabIndex = 113
        Me.PvRpmPoint8Map3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint8Map3.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(536, 16)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(40, 13)
        Me.Label44.TabIndex = 123
        Me.Label44.Text = "Point 8"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(475, 16)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(40, 13)
        Me.Label53.TabIndex = 122
        Me.Label53.Text = "Point 7"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(414, 16)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(40, 13)
        Me.Label54.TabIndex = 121
        Me.Label54.Text = "Point 6"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(109, 16)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(40, 13)
        Me.Label55.TabIndex = 116
        Me.Label55.Text = "Point 1"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(353, 16)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(40, 13)
        Me.Label56.TabIndex = 120
        Me.Label56.Text = "Point 5"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(170, 16)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(40, 13)
        Me.Label57.TabIndex = 117
        Me.Label57.Text = "Point 2"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(292, 16)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(40, 13)
        Me.Label58.TabIndex = 119
        Me.Label58.Text = "Point 4"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(231, 16)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(40, 13)
        Me.Label59.TabIndex = 118
        Me.Label59.Text = "Point 3"
        '
        'Pv2Group
        '
        Me.Pv2Group.Controls.Add(Me.PvAnglePoint8Map2)
        Me.Pv2Group.Controls.Add(Me.PvAnglePoint7Map2)
        Me.Pv2Group.Controls.Add(Me.PvAnglePoint6Map2)
        Me.Pv2Group.Controls.Add(Me.PvAnglePoint5Map2)
        Me.Pv2Group.Controls.Add(Me.PvAnglePoint4Map2)
        Me.Pv2Group.Controls.Add(Me.PvAnglePoint3Map2)
        Me.Pv2Group.Controls.Add(Me.PvAnglePoint2Map2)
        Me.Pv2Group.Controls.Add(Me.NrPvPoints2)
        Me.Pv2Group.Controls.Add(Me.Label1)
        Me.Pv2Group.Controls.Add(Me.PvRpmPoint6Map2)
        Me.Pv2Group.Controls.Add(Me.Label2)
        Me.Pv2Group.Controls.Add(Me.Label3)
        Me.Pv2Group.Controls.Add(Me.PvRpmPoint1Map2)
        Me.Pv2Group.Controls.Add(Me.PvRpmPoint2Map2)
        Me.Pv2Group.Controls.Add(Me.PvRpmPoint3Map2)
        Me.Pv2Group.Controls.Add(Me.PvRpmPoint4Map2)
        Me.Pv2Group.Controls.Add(Me.PvAnglePoint1Map2)
        Me.Pv2Group.Controls.Add(Me.PvRpmPoint5Map2)
        Me.Pv2Group.Controls.Add(Me.PvRpmPoint7Map2)
        Me.Pv2Group.Controls.Add(Me.PvRpmPoint8Map2)
        Me.Pv2Group.Controls.Add(Me.Label4)
        Me.Pv2Group.Controls.Add(Me.Label5)
        Me.Pv2Group.Controls.Add(Me.Label6)
        Me.Pv2Group.Controls.Add(Me.Label7)
        Me.Pv2Group.Controls.Add(Me.Label8)
        Me.Pv2Group.Controls.Add(Me.Label9)
        Me.Pv2Group.Controls.Add(Me.Label10)
        Me.Pv2Group.Controls.Add(Me.Label11)
        Me.Pv2Group.Location = New System.Drawing.Point(6, 104)
        Me.Pv2Group.Name = "Pv2Group"
        Me.Pv2Group.Size = New System.Drawing.Size(670, 90)
        Me.Pv2Group.TabIndex = 134
        Me.Pv2Group.TabStop = False
        Me.Pv2Group.Text = "PV Map #2"
        '
        'PvAnglePoint8Map2
        '
        Me.PvAnglePoint8Map2.Location = New System.Drawing.Point(539, 58)
        Me.PvAnglePoint8Map2.Name = "PvAnglePoint8Map2"
        Me.PvAnglePoint8Map2.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint8Map2.TabIndex = 133
        Me.PvAnglePoint8Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvAnglePoint8Map2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'PvAnglePoint7Map2
        '
        Me.PvAnglePoint7Map2.Location = New System.Drawing.Point(478, 58)
        Me.PvAnglePoint7Map2.Name = "PvAnglePoint7Map2"
        Me.PvAnglePoint7Map2.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint7Map2.TabIndex = 132
        Me.PvAnglePoint7Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvAnglePoint7Map2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'PvAnglePoint6Map2
        '
        Me.PvAnglePoint6Map2.Location = New System.Drawing.Point(417, 58)
        Me.PvAnglePoint6Map2.Name = "PvAnglePoint6Map2"
        Me.PvAnglePoint6Map2.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint6Map2.TabIndex = 131
        Me.PvAnglePoint6Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvAnglePoint6Map2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'PvAnglePoint5Map2
        '
        Me.PvAnglePoint5Map2.Location = New System.Drawing.Point(356, 58)
        Me.PvAnglePoint5Map2.Name = "PvAnglePoint5Map2"
        Me.PvAnglePoint5Map2.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint5Map2.TabIndex = 130
        Me.PvAnglePoint5Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvAnglePoint4Map2
        '
        Me.PvAnglePoint4Map2.Location = New System.Drawing.Point(295, 58)
        Me.PvAnglePoint4Map2.Name = "PvAnglePoint4Map2"
        Me.PvAnglePoint4Map2.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint4Map2.TabIndex = 129
        Me.PvAnglePoint4Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvAnglePoint3Map2
        '
        Me.PvAnglePoint3Map2.Location = New System.Drawing.Point(234, 58)
        Me.PvAnglePoint3Map2.Name = "PvAnglePoint3Map2"
        Me.PvAnglePoint3Map2.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint3Map2.TabIndex = 128
        Me.PvAnglePoint3Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvAnglePoint2Map2
        '
        Me.PvAnglePoint2Map2.Location = New System.Drawing.Point(173, 58)
        Me.PvAnglePoint2Map2.Name = "PvAnglePoint2Map2"
        Me.PvAnglePoint2Map2.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint2Map2.TabIndex = 127
        Me.PvAnglePoint2Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NrPvPoints2
        '
        Me.NrPvPoints2.Location = New System.Drawing.Point(28, 58)
        Me.NrPvPoints2.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NrPvPoints2.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NrPvPoints2.Name = "NrPvPoints2"
        Me.NrPvPoints2.Size = New System.Drawing.Size(55, 20)
        Me.NrPvPoints2.TabIndex = 72
        Me.NrPvPoints2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NrPvPoints2.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(25, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Nr. of Points"
        '
        'PvRpmPoint6Map2
        '
        Me.PvRpmPoint6Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint6Map2.Location = New System.Drawing.Point(417, 32)
        Me.PvRpmPoint6Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint6Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint6Map2.Name = "PvRpmPoint6Map2"
        Me.PvRpmPoint6Map2.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint6Map2.TabIndex = 111
        Me.PvRpmPoint6Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint6Map2.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(600, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "RPM"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(600, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 13)
        Me.Label3.TabIndex = 105
        Me.Label3.Text = "%"
        '
        'PvRpmPoint1Map2
        '
        Me.PvRpmPoint1Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint1Map2.Location = New System.Drawing.Point(112, 32)
        Me.PvRpmPoint1Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint1Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint1Map2.Name = "PvRpmPoint1Map2"
        Me.PvRpmPoint1Map2.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint1Map2.TabIndex = 106
        Me.PvRpmPoint1Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint1Map2.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'PvRpmPoint2Map2
        '
        Me.PvRpmPoint2Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint2Map2.Location = New System.Drawing.Point(173, 32)
        Me.PvRpmPoint2Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint2Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint2Map2.Name = "PvRpmPoint2Map2"
        Me.PvRpmPoint2Map2.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint2Map2.TabIndex = 107
        Me.PvRpmPoint2Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint2Map2.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'PvRpmPoint3Map2
        '
        Me.PvRpmPoint3Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint3Map2.Location = New System.Drawing.Point(234, 32)
        Me.PvRpmPoint3Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint3Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint3Map2.Name = "PvRpmPoint3Map2"
        Me.PvRpmPoint3Map2.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint3Map2.TabIndex = 108
        Me.PvRpmPoint3Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint3Map2.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'PvRpmPoint4Map2
        '
        Me.PvRpmPoint4Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint4Map2.Location = New System.Drawing.Point(295, 32)
        Me.PvRpmPoint4Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint4Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint4Map2.Name = "PvRpmPoint4Map2"
        Me.PvRpmPoint4Map2.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint4Map2.TabIndex = 109
        Me.PvRpmPoint4Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint4Map2.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'PvAnglePoint1Map2
        '
        Me.PvAnglePoint1Map2.Location = New System.Drawing.Point(112, 58)
        Me.PvAnglePoint1Map2.Name = "PvAnglePoint1Map2"
        Me.PvAnglePoint1Map2.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint1Map2.TabIndex = 126
        Me.PvAnglePoint1Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvRpmPoint5Map2
        '
        Me.PvRpmPoint5Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint5Map2.Location = New System.Drawing.Point(356, 32)
        Me.PvRpmPoint5Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint5Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint5Map2.Name = "PvRpmPoint5Map2"
        Me.PvRpmPoint5Map2.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint5Map2.TabIndex = 110
        Me.PvRpmPoint5Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint5Map2.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'PvRpmPoint7Map2
        '
        Me.PvRpmPoint7Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint7Map2.Location = New System.Drawing.Point(478, 32)
        Me.PvRpmPoint7Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint7Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint7Map2.Name = "PvRpmPoint7Map2"
        Me.PvRpmPoint7Map2.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint7Map2.TabIndex = 112
        Me.PvRpmPoint7Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint7Map2.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'PvRpmPoint8Map2
        '
        Me.PvRpmPoint8Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint8Map2.Location = New System.Drawing.Point(539, 32)
        Me.PvRpmPoint8Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint8Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint8Map2.Name = "PvRpmPoint8Map2"
        Me.PvRpmPoint8Map2.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint8Map2.TabIndex = 113
        Me.PvRpmPoint8Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint8Map2.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(536, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 123
        Me.Label4.Text = "Point 8"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(475, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 13)
        Me.Label5.TabIndex = 122
        Me.Label5.Text = "Point 7"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(414, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 121
        Me.Label6.Text = "Point 6"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(109, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 116
        Me.Label7.Text = "Point 1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(353, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 120
        Me.Label8.Text = "Point 5"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(170, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 13)
        Me.Label9.TabIndex = 117
        Me.Label9.Text = "Point 2"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(292, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 13)
        Me.Label10.TabIndex = 119
        Me.Label10.Text = "Point 4"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(231, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 13)
        Me.Label11.TabIndex = 118
        Me.Label11.Text = "Point 3"
        '
        'Pv1Group
        '
        Me.Pv1Group.Controls.Add(Me.PvAnglePoint8Map1)
        Me.Pv1Group.Controls.Add(Me.PvAnglePoint7Map1)
        Me.Pv1Group.Controls.Add(Me.PvAnglePoint6Map1)
        Me.Pv1Group.Controls.Add(Me.PvAnglePoint5Map1)
        Me.Pv1Group.Controls.Add(Me.PvAnglePoint4Map1)
        Me.Pv1Group.Controls.Add(Me.PvAnglePoint3Map1)
        Me.Pv1Group.Controls.Add(Me.PvAnglePoint2Map1)
        Me.Pv1Group.Controls.Add(Me.NrPvPoints1)
        Me.Pv1Group.Controls.Add(Me.Label40)
        Me.Pv1Group.Controls.Add(Me.PvRpmPoint6Map1)
        Me.Pv1Group.Controls.Add(Me.Label41)
        Me.Pv1Group.Controls.Add(Me.Label42)
        Me.Pv1Group.Controls.Add(Me.PvRpmPoint1Map1)
        Me.Pv1Group.Controls.Add(Me.PvRpmPoint2Map1)
        Me.Pv1Group.Controls.Add(Me.PvRpmPoint3Map1)
        Me.Pv1Group.Controls.Add(Me.PvRpmPoint4Map1)
        Me.Pv1Group.Controls.Add(Me.PvAnglePoint1Map1)
        Me.Pv1Group.Controls.Add(Me.PvRpmPoint5Map1)
        Me.Pv1Group.Controls.Add(Me.PvRpmPoint7Map1)
        Me.Pv1Group.Controls.Add(Me.PvRpmPoint8Map1)
        Me.Pv1Group.Controls.Add(Me.Label45)
        Me.Pv1Group.Controls.Add(Me.Label46)
        Me.Pv1Group.Controls.Add(Me.Label47)
        Me.Pv1Group.Controls.Add(Me.Label48)
        Me.Pv1Group.Controls.Add(Me.Label49)
        Me.Pv1Group.Controls.Add(Me.Label50)
        Me.Pv1Group.Controls.Add(Me.Label51)
        Me.Pv1Group.Controls.Add(Me.Label52)
        Me.Pv1Group.Location = New System.Drawing.Point(6, 6)
        Me.Pv1Group.Name = "Pv1Group"
        Me.Pv1Group.Size = New System.Drawing.Size(670, 90)
        Me.Pv1Group.TabIndex = 49
        Me.Pv1Group.TabStop = False
        Me.Pv1Group.Text = "PV Map #1"
        '
        'PvAnglePoint8Map1
        '
        Me.PvAnglePoint8Map1.Location = New System.Drawing.Point(539, 58)
        Me.PvAnglePoint8Map1.Name = "PvAnglePoint8Map1"
        Me.PvAnglePoint8Map1.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint8Map1.TabIndex = 133
        Me.PvAnglePoint8Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvAnglePoint8Map1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'PvAnglePoint7Map1
        '
        Me.PvAnglePoint7Map1.Location = New System.Drawing.Point(478, 58)
        Me.PvAnglePoint7Map1.Name = "PvAnglePoint7Map1"
        Me.PvAnglePoint7Map1.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint7Map1.TabIndex = 132
        Me.PvAnglePoint7Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvAnglePoint7Map1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'PvAnglePoint6Map1
        '
        Me.PvAnglePoint6Map1.Location = New System.Drawing.Point(417, 58)
        Me.PvAnglePoint6Map1.Name = "PvAnglePoint6Map1"
        Me.PvAnglePoint6Map1.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint6Map1.TabIndex = 131
        Me.PvAnglePoint6Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvAnglePoint6Map1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'PvAnglePoint5Map1
        '
        Me.PvAnglePoint5Map1.Location = New System.Drawing.Point(356, 58)
        Me.PvAnglePoint5Map1.Name = "PvAnglePoint5Map1"
        Me.PvAnglePoint5Map1.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint5Map1.TabIndex = 130
        Me.PvAnglePoint5Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvAnglePoint4Map1
        '
        Me.PvAnglePoint4Map1.Location = New System.Drawing.Point(295, 58)
        Me.PvAnglePoint4Map1.Name = "PvAnglePoint4Map1"
    End Sub

End Class
