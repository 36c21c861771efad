Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeStatusAndForm()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'PvAnglePoint4Map1
        '
        Me.PvAnglePoint4Map1.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint4Map1.TabIndex = 129
        Me.PvAnglePoint4Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvAnglePoint3Map1
        '
        Me.PvAnglePoint3Map1.Location = New System.Drawing.Point(234, 58)
        Me.PvAnglePoint3Map1.Name = "PvAnglePoint3Map1"
        Me.PvAnglePoint3Map1.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint3Map1.TabIndex = 128
        Me.PvAnglePoint3Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvAnglePoint2Map1
        '
        Me.PvAnglePoint2Map1.Location = New System.Drawing.Point(173, 58)
        Me.PvAnglePoint2Map1.Name = "PvAnglePoint2Map1"
        Me.PvAnglePoint2Map1.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint2Map1.TabIndex = 127
        Me.PvAnglePoint2Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NrPvPoints1
        '
        Me.NrPvPoints1.Location = New System.Drawing.Point(28, 58)
        Me.NrPvPoints1.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NrPvPoints1.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NrPvPoints1.Name = "NrPvPoints1"
        Me.NrPvPoints1.Size = New System.Drawing.Size(55, 20)
        Me.NrPvPoints1.TabIndex = 72
        Me.NrPvPoints1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NrPvPoints1.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label40.Location = New System.Drawing.Point(25, 42)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(65, 13)
        Me.Label40.TabIndex = 73
        Me.Label40.Text = "Nr. of Points"
        '
        'PvRpmPoint6Map1
        '
        Me.PvRpmPoint6Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint6Map1.Location = New System.Drawing.Point(417, 32)
        Me.PvRpmPoint6Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint6Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint6Map1.Name = "PvRpmPoint6Map1"
        Me.PvRpmPoint6Map1.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint6Map1.TabIndex = 111
        Me.PvRpmPoint6Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint6Map1.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label41.Location = New System.Drawing.Point(600, 34)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(34, 13)
        Me.Label41.TabIndex = 104
        Me.Label41.Text = "RPM"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label42.Location = New System.Drawing.Point(600, 60)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(16, 13)
        Me.Label42.TabIndex = 105
        Me.Label42.Text = "%"
        '
        'PvRpmPoint1Map1
        '
        Me.PvRpmPoint1Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint1Map1.Location = New System.Drawing.Point(112, 32)
        Me.PvRpmPoint1Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint1Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint1Map1.Name = "PvRpmPoint1Map1"
        Me.PvRpmPoint1Map1.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint1Map1.TabIndex = 106
        Me.PvRpmPoint1Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint1Map1.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'PvRpmPoint2Map1
        '
        Me.PvRpmPoint2Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint2Map1.Location = New System.Drawing.Point(173, 32)
        Me.PvRpmPoint2Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint2Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint2Map1.Name = "PvRpmPoint2Map1"
        Me.PvRpmPoint2Map1.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint2Map1.TabIndex = 107
        Me.PvRpmPoint2Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint2Map1.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'PvRpmPoint3Map1
        '
        Me.PvRpmPoint3Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint3Map1.Location = New System.Drawing.Point(234, 32)
        Me.PvRpmPoint3Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint3Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint3Map1.Name = "PvRpmPoint3Map1"
        Me.PvRpmPoint3Map1.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint3Map1.TabIndex = 108
        Me.PvRpmPoint3Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint3Map1.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'PvRpmPoint4Map1
        '
        Me.PvRpmPoint4Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint4Map1.Location = New System.Drawing.Point(295, 32)
        Me.PvRpmPoint4Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint4Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint4Map1.Name = "PvRpmPoint4Map1"
        Me.PvRpmPoint4Map1.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint4Map1.TabIndex = 109
        Me.PvRpmPoint4Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint4Map1.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'PvAnglePoint1Map1
        '
        Me.PvAnglePoint1Map1.Location = New System.Drawing.Point(112, 58)
        Me.PvAnglePoint1Map1.Name = "PvAnglePoint1Map1"
        Me.PvAnglePoint1Map1.Size = New System.Drawing.Size(55, 20)
        Me.PvAnglePoint1Map1.TabIndex = 126
        Me.PvAnglePoint1Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PvRpmPoint5Map1
        '
        Me.PvRpmPoint5Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint5Map1.Location = New System.Drawing.Point(356, 32)
        Me.PvRpmPoint5Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint5Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint5Map1.Name = "PvRpmPoint5Map1"
        Me.PvRpmPoint5Map1.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint5Map1.TabIndex = 110
        Me.PvRpmPoint5Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint5Map1.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'PvRpmPoint7Map1
        '
        Me.PvRpmPoint7Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint7Map1.Location = New System.Drawing.Point(478, 32)
        Me.PvRpmPoint7Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint7Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint7Map1.Name = "PvRpmPoint7Map1"
        Me.PvRpmPoint7Map1.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint7Map1.TabIndex = 112
        Me.PvRpmPoint7Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint7Map1.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'PvRpmPoint8Map1
        '
        Me.PvRpmPoint8Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint8Map1.Location = New System.Drawing.Point(539, 32)
        Me.PvRpmPoint8Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PvRpmPoint8Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PvRpmPoint8Map1.Name = "PvRpmPoint8Map1"
        Me.PvRpmPoint8Map1.Size = New System.Drawing.Size(55, 20)
        Me.PvRpmPoint8Map1.TabIndex = 113
        Me.PvRpmPoint8Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PvRpmPoint8Map1.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(536, 16)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(40, 13)
        Me.Label45.TabIndex = 123
        Me.Label45.Text = "Point 8"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(475, 16)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 13)
        Me.Label46.TabIndex = 122
        Me.Label46.Text = "Point 7"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(414, 16)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(40, 13)
        Me.Label47.TabIndex = 121
        Me.Label47.Text = "Point 6"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(109, 16)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(40, 13)
        Me.Label48.TabIndex = 116
        Me.Label48.Text = "Point 1"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(353, 16)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(40, 13)
        Me.Label49.TabIndex = 120
        Me.Label49.Text = "Point 5"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(170, 16)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(40, 13)
        Me.Label50.TabIndex = 117
        Me.Label50.Text = "Point 2"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(292, 16)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(40, 13)
        Me.Label51.TabIndex = 119
        Me.Label51.Text = "Point 4"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(231, 16)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(40, 13)
        Me.Label52.TabIndex = 118
        Me.Label52.Text = "Point 3"
        '
        'TextBoxFTconnect
        '
        Me.TextBoxFTconnect.BackColor = System.Drawing.Color.Salmon
        Me.TextBoxFTconnect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBoxFTconnect.Location = New System.Drawing.Point(14, 20)
        Me.TextBoxFTconnect.Name = "TextBoxFTconnect"
        Me.TextBoxFTconnect.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxFTconnect.TabIndex = 21
        Me.TextBoxFTconnect.Text = "not connected"
        Me.TextBoxFTconnect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBoxFTconnect)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox2.Location = New System.Drawing.Point(166, 35)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Programmer"
        '
        'TextBoxAVRconnect
        '
        Me.TextBoxAVRconnect.BackColor = System.Drawing.Color.Salmon
        Me.TextBoxAVRconnect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBoxAVRconnect.Location = New System.Drawing.Point(14, 20)
        Me.TextBoxAVRconnect.Name = "TextBoxAVRconnect"
        Me.TextBoxAVRconnect.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxAVRconnect.TabIndex = 21
        Me.TextBoxAVRconnect.Text = "not connected"
        Me.TextBoxAVRconnect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBoxAVRconnect)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox3.Location = New System.Drawing.Point(300, 35)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Product Connected"
        '
        'TextBoxSoftwareVer
        '
        Me.TextBoxSoftwareVer.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxSoftwareVer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBoxSoftwareVer.Location = New System.Drawing.Point(14, 20)
        Me.TextBoxSoftwareVer.Name = "TextBoxSoftwareVer"
        Me.TextBoxSoftwareVer.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSoftwareVer.TabIndex = 21
        Me.TextBoxSoftwareVer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBoxSoftwareVer)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox4.Location = New System.Drawing.Point(434, 35)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox4.TabIndex = 49
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Product Software ver."
        '
        'ButtonProgram
        '
        Me.ButtonProgram.Location = New System.Drawing.Point(581, 34)
        Me.ButtonProgram.Name = "ButtonProgram"
        Me.ButtonProgram.Size = New System.Drawing.Size(75, 23)
        Me.ButtonProgram.TabIndex = 52
        Me.ButtonProgram.Text = "Program"
        Me.ButtonProgram.UseVisualStyleBackColor = True
        '
        'LabelProgram
        '
        Me.LabelProgram.BackColor = System.Drawing.SystemColors.Control
        Me.LabelProgram.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelProgram.Location = New System.Drawing.Point(662, 35)
        Me.LabelProgram.Name = "LabelProgram"
        Me.LabelProgram.Size = New System.Drawing.Size(80, 20)
        Me.LabelProgram.TabIndex = 22
        Me.LabelProgram.Text = "---"
        Me.LabelProgram.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRead
        '
        Me.LabelRead.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRead.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRead.Location = New System.Drawing.Point(662, 64)
        Me.LabelRead.Name = "LabelRead"
        Me.LabelRead.Size = New System.Drawing.Size(80, 20)
        Me.LabelRead.TabIndex = 53
        Me.LabelRead.Text = "---"
        Me.LabelRead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonRead
        '
        Me.ButtonRead.Location = New System.Drawing.Point(581, 63)
        Me.ButtonRead.Name = "ButtonRead"
        Me.ButtonRead.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRead.TabIndex = 54
        Me.ButtonRead.Text = "Read"
        Me.ButtonRead.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.LabelProductSelected)
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox10.Location = New System.Drawing.Point(12, 35)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox10.TabIndex = 49
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Selected Product"
        '
        'LabelProductSelected
        '
        Me.LabelProductSelected.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelProductSelected.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelProductSelected.Location = New System.Drawing.Point(14, 20)
        Me.LabelProductSelected.Name = "LabelProductSelected"
        Me.LabelProductSelected.Size = New System.Drawing.Size(100, 20)
        Me.LabelProductSelected.TabIndex = 21
        Me.LabelProductSelected.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(748, 52)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(100, 15)
        Me.ProgressBar.TabIndex = 58
        Me.ProgressBar.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1016, 706)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.LabelRead)
        Me.Controls.Add(Me.ButtonRead)
        Me.Controls.Add(Me.LabelProgram)
        Me.Controls.Add(Me.ButtonProgram)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DalveLin PCDI-10V - JALVEZO Performance Ignition Systems"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabIgnParameters.ResumeLayout(False)
        Me.TabIgnParameters.PerformLayout()
        CType(Me.Advance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiftKillTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiftLight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnitionMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PulsesPerRev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelayComp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaticAngle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_IgnMap2.ResumeLayout(False)
        Me.GroupBox_IgnMap2.PerformLayout()
        CType(Me.IgnAnglePoint10Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint9Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint8Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint7Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint6Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint5Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint4Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint3Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint2Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint1Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NrIgnPoints2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint6Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint1Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint2Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint3Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint4Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint5Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint7Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint8Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint9Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint10Map2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_IgnMap1.ResumeLayout(False)
        Me.GroupBox_IgnMap1.PerformLayout()
        CType(Me.IgnAnglePoint10Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NrIgnPoints1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint9Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint8Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint6Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint7Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint6Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint5Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint1Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint4Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint2Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint3Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint3Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint2Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint4Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint1Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint5Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint7Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint8Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint9Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint10Map1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPvParameters.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Deviation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvOpenPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvClosePosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvMap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pv5Group.ResumeLayout(False)
        Me.Pv5Group.PerformLayout()
        CType(Me.PvAnglePoint8Map5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint7Map5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint6Map5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint5Map5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint4Map5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint3Map5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint2Map5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NrPvPoints5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint6Map5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint1Map5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint2Map5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint3Map5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint4Map5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint1Map5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint5Map5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint7Map5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint8Map5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pv4Group.ResumeLayout(False)
        Me.Pv4Group.PerformLayout()
        CType(Me.PvAnglePoint8Map4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint7Map4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint6Map4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint5Map4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint4Map4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint3Map4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint2Map4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NrPvPoints4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint6Map4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint1Map4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint2Map4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint3Map4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint4Map4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint1Map4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint5Map4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint7Map4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint8Map4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pv3Group.ResumeLayout(False)
        Me.Pv3Group.PerformLayout()
        CType(Me.PvAnglePoint8Map3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint7Map3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint6Map3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint5Map3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint4Map3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint3Map3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint2Map3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NrPvPoints3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint6Map3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint1Map3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint2Map3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint3Map3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint4Map3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint1Map3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint5Map3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint7Map3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint8Map3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pv2Group.ResumeLayout(False)
        Me.Pv2Group.PerformLayout()
        CType(Me.PvAnglePoint8Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint7Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint6Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint5Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint4Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint3Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint2Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NrPvPoints2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint6Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint1Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint2Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint3Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint4Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint1Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint5Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint7Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint8Map2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pv1Group.ResumeLayout(False)
        Me.Pv1Group.PerformLayout()
        CType(Me.PvAnglePoint8Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint7Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint6Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint5Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint4Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint3Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint2Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NrPvPoints1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint6Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint1Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint2Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint3Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint4Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvAnglePoint1Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint5Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint7Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvRpmPoint8Map1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
