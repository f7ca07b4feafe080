Partial Class MainWindow
 Inherits System.Windows.Forms.Form

 'NOTE: The following procedure is required by the Windows Form Designer
 'It can be modified using the Windows Form Designer.  
 'Do not modify it using the code editor.
 <System.Diagnostics.DebuggerStepThrough()>
 Private Sub InitializeFirmwareTabs()
  Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainWindow))
  Me.ButtonCK1.UseVisualStyleBackColor = True
  Me.ButtonCK0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
  Me.ButtonCK0.Location = New System.Drawing.Point(16, 124)
  Me.ButtonCK0.Name = "ButtonCK0"
  Me.ButtonCK0.Size = New System.Drawing.Size(62, 23)
  Me.ButtonCK0.TabIndex = 0
  Me.ButtonCK0.Tag = "CK=0"
  Me.ButtonCK0.Text = "CK=0"
  Me.ToolTipInfo.SetToolTip(Me.ButtonCK0, "Sets check sum mode on pump. See manual for more information. ")
  Me.ButtonCK0.UseVisualStyleBackColor = True
  Me.ButtonEM3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
  Me.ButtonEM3.Location = New System.Drawing.Point(229, 29)
  Me.ButtonEM3.Name = "ButtonEM3"
  Me.ButtonEM3.Size = New System.Drawing.Size(62, 23)
  Me.ButtonEM3.TabIndex = 0
  Me.ButtonEM3.Tag = "EM=3"
  Me.ButtonEM3.Text = "EM=3"
  Me.ToolTipInfo.SetToolTip(Me.ButtonEM3, "Sets Echo mode on pump. See manual for more information. ")
  Me.ButtonEM3.UseVisualStyleBackColor = True
  Me.ButtonPY1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
  Me.ButtonPY1.Location = New System.Drawing.Point(87, 78)
  Me.ButtonPY1.Name = "ButtonPY1"
  Me.ButtonPY1.Size = New System.Drawing.Size(62, 23)
  Me.ButtonPY1.TabIndex = 0
  Me.ButtonPY1.Tag = "PY=1"
  Me.ButtonPY1.Text = "PY=1"
  Me.ToolTipInfo.SetToolTip(Me.ButtonPY1, "Sets party mode state on pump. see manual for more information. ")
  Me.ButtonPY1.UseVisualStyleBackColor = True
  Me.ButtonEM2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
  Me.ButtonEM2.Location = New System.Drawing.Point(158, 29)
  Me.ButtonEM2.Name = "ButtonEM2"
  Me.ButtonEM2.Size = New System.Drawing.Size(62, 23)
  Me.ButtonEM2.TabIndex = 0
  Me.ButtonEM2.Tag = "EM=2"
  Me.ButtonEM2.Text = "EM=2"
  Me.ToolTipInfo.SetToolTip(Me.ButtonEM2, "Sets Echo mode on pump. See manual for more information. ")
  Me.ButtonEM2.UseVisualStyleBackColor = True
  Me.ButtonPY0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
  Me.ButtonPY0.Location = New System.Drawing.Point(16, 78)
  Me.ButtonPY0.Name = "ButtonPY0"
  Me.ButtonPY0.Size = New System.Drawing.Size(62, 23)
  Me.ButtonPY0.TabIndex = 0
  Me.ButtonPY0.Tag = "PY=0"
  Me.ButtonPY0.Text = "PY=0"
  Me.ToolTipInfo.SetToolTip(Me.ButtonPY0, "Sets party mode state on pump. see manual for more information. ")
  Me.ButtonPY0.UseVisualStyleBackColor = True
  Me.ButtonEM1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
  Me.ButtonEM1.Location = New System.Drawing.Point(87, 29)
  Me.ButtonEM1.Name = "ButtonEM1"
  Me.ButtonEM1.Size = New System.Drawing.Size(62, 23)
  Me.ButtonEM1.TabIndex = 0
  Me.ButtonEM1.Tag = "EM=1"
  Me.ButtonEM1.Text = "EM=1"
  Me.ToolTipInfo.SetToolTip(Me.ButtonEM1, "Sets Echo mode on pump. See manual for more information. ")
  Me.ButtonEM1.UseVisualStyleBackColor = True
  Me.ButtonEM0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
  Me.ButtonEM0.Location = New System.Drawing.Point(16, 29)
  Me.ButtonEM0.Name = "ButtonEM0"
  Me.ButtonEM0.Size = New System.Drawing.Size(62, 23)
  Me.ButtonEM0.TabIndex = 0
  Me.ButtonEM0.Tag = "EM=0"
  Me.ButtonEM0.Text = "EM=0"
  Me.ToolTipInfo.SetToolTip(Me.ButtonEM0, "Sets Echo mode on pump. See manual for more information. ")
  Me.ButtonEM0.UseVisualStyleBackColor = True
  Me.TabPageZP018.Controls.Add(Me.RichTextBox1)
  Me.TabPageZP018.Controls.Add(Me.LabelDispenseTimeError)
  Me.TabPageZP018.Controls.Add(Me.LabelDispenseSignal)
  Me.TabPageZP018.Controls.Add(Me.LabelDispenseTime)
  Me.TabPageZP018.Controls.Add(Me.Label47)
  Me.TabPageZP018.Controls.Add(Me.Label46)
  Me.TabPageZP018.Controls.Add(Me.Label45)
  Me.TabPageZP018.Controls.Add(Me.Label44)
  Me.TabPageZP018.Controls.Add(Me.Label43)
  Me.TabPageZP018.Controls.Add(Me.Label41)
  Me.TabPageZP018.Controls.Add(Me.NumericUpDownDZ)
  Me.TabPageZP018.Controls.Add(Me.NumericUpDownDY)
  Me.TabPageZP018.Location = New System.Drawing.Point(4, 22)
  Me.TabPageZP018.Margin = New System.Windows.Forms.Padding(2)
  Me.TabPageZP018.Name = "TabPageZP018"
  Me.TabPageZP018.Padding = New System.Windows.Forms.Padding(2)
  Me.TabPageZP018.Size = New System.Drawing.Size(319, 561)
  Me.TabPageZP018.TabIndex = 5
  Me.TabPageZP018.Text = "ZP018"
  Me.TabPageZP018.UseVisualStyleBackColor = True
  Me.RichTextBox1.Location = New System.Drawing.Point(12, 17)
  Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(2)
  Me.RichTextBox1.Name = "RichTextBox1"
  Me.RichTextBox1.Size = New System.Drawing.Size(296, 402)
  Me.RichTextBox1.TabIndex = 8
  Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
  Me.LabelDispenseTimeError.AutoSize = True
  Me.LabelDispenseTimeError.ForeColor = System.Drawing.Color.Red
  Me.LabelDispenseTimeError.Location = New System.Drawing.Point(20, 524)
  Me.LabelDispenseTimeError.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.LabelDispenseTimeError.Name = "LabelDispenseTimeError"
  Me.LabelDispenseTimeError.Size = New System.Drawing.Size(35, 13)
  Me.LabelDispenseTimeError.TabIndex = 7
  Me.LabelDispenseTimeError.Text = "Error?"
  Me.LabelDispenseSignal.AutoSize = True
  Me.LabelDispenseSignal.Location = New System.Drawing.Point(106, 501)
  Me.LabelDispenseSignal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.LabelDispenseSignal.Name = "LabelDispenseSignal"
  Me.LabelDispenseSignal.Size = New System.Drawing.Size(31, 13)
  Me.LabelDispenseSignal.TabIndex = 7
  Me.LabelDispenseSignal.Text = "1000"
  Me.LabelDispenseTime.AutoSize = True
  Me.LabelDispenseTime.Location = New System.Drawing.Point(106, 482)
  Me.LabelDispenseTime.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.LabelDispenseTime.Name = "LabelDispenseTime"
  Me.LabelDispenseTime.Size = New System.Drawing.Size(31, 13)
  Me.LabelDispenseTime.TabIndex = 7
  Me.LabelDispenseTime.Text = "1000"
  Me.Label47.AutoSize = True
  Me.Label47.Location = New System.Drawing.Point(20, 501)
  Me.Label47.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label47.Name = "Label47"
  Me.Label47.Size = New System.Drawing.Size(65, 13)
  Me.Label47.TabIndex = 7
  Me.Label47.Text = "Signal Time:"
  Me.Label46.AutoSize = True
  Me.Label46.Location = New System.Drawing.Point(20, 482)
  Me.Label46.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label46.Name = "Label46"
  Me.Label46.Size = New System.Drawing.Size(80, 13)
  Me.Label46.TabIndex = 7
  Me.Label46.Text = "Dispense Time:"
  Me.Label45.AutoSize = True
  Me.Label45.Location = New System.Drawing.Point(270, 451)
  Me.Label45.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label45.Name = "Label45"
  Me.Label45.Size = New System.Drawing.Size(20, 13)
  Me.Label45.TabIndex = 6
  Me.Label45.Text = "ms"
  Me.Label44.AutoSize = True
  Me.Label44.Location = New System.Drawing.Point(117, 451)
  Me.Label44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label44.Name = "Label44"
  Me.Label44.Size = New System.Drawing.Size(20, 13)
  Me.Label44.TabIndex = 6
  Me.Label44.Text = "ms"
  Me.Label43.AutoSize = True
  Me.Label43.Location = New System.Drawing.Point(173, 428)
  Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label43.Name = "Label43"
  Me.Label43.Size = New System.Drawing.Size(61, 13)
  Me.Label43.TabIndex = 5
  Me.Label43.Text = "Stop Signal"
  Me.Label41.AutoSize = True
  Me.Label41.Location = New System.Drawing.Point(20, 429)
  Me.Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label41.Name = "Label41"
  Me.Label41.Size = New System.Drawing.Size(64, 13)
  Me.Label41.TabIndex = 4
  Me.Label41.Text = "Start Singal "
  Me.NumericUpDownDZ.Increment = New Decimal(New Integer() {10, 0, 0, 0})
  Me.NumericUpDownDZ.Location = New System.Drawing.Point(176, 449)
  Me.NumericUpDownDZ.Margin = New System.Windows.Forms.Padding(2)
  Me.NumericUpDownDZ.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
  Me.NumericUpDownDZ.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
  Me.NumericUpDownDZ.Name = "NumericUpDownDZ"
  Me.NumericUpDownDZ.Size = New System.Drawing.Size(90, 20)
  Me.NumericUpDownDZ.TabIndex = 3
  Me.NumericUpDownDZ.Tag = "DZ"
  Me.NumericUpDownDY.Increment = New Decimal(New Integer() {10, 0, 0, 0})
  Me.NumericUpDownDY.Location = New System.Drawing.Point(22, 449)
  Me.NumericUpDownDY.Margin = New System.Windows.Forms.Padding(2)
  Me.NumericUpDownDY.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
  Me.NumericUpDownDY.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
  Me.NumericUpDownDY.Name = "NumericUpDownDY"
  Me.NumericUpDownDY.Size = New System.Drawing.Size(90, 20)
  Me.NumericUpDownDY.TabIndex = 2
  Me.NumericUpDownDY.Tag = "DY"
  Me.TabPageZP022.Controls.Add(Me.LabelAnalogSpeedRange)
  Me.TabPageZP022.Controls.Add(Me.Label49)
  Me.TabPageZP022.Controls.Add(Me.Label48)
  Me.TabPageZP022.Controls.Add(Me.NumericUpDownAnalogSpeedMultiplier)
  Me.TabPageZP022.Controls.Add(Me.Label42)
  Me.TabPageZP022.Controls.Add(Me.RichTextBox2)
  Me.TabPageZP022.Location = New System.Drawing.Point(4, 22)
  Me.TabPageZP022.Margin = New System.Windows.Forms.Padding(2)
  Me.TabPageZP022.Name = "TabPageZP022"
  Me.TabPageZP022.Padding = New System.Windows.Forms.Padding(2)
  Me.TabPageZP022.Size = New System.Drawing.Size(319, 561)
  Me.TabPageZP022.TabIndex = 6
  Me.TabPageZP022.Text = "ZP022"
  Me.TabPageZP022.UseVisualStyleBackColor = True
  Me.LabelAnalogSpeedRange.AutoSize = True
  Me.LabelAnalogSpeedRange.Location = New System.Drawing.Point(153, 502)
  Me.LabelAnalogSpeedRange.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.LabelAnalogSpeedRange.Name = "LabelAnalogSpeedRange"
  Me.LabelAnalogSpeedRange.Size = New System.Drawing.Size(37, 13)
  Me.LabelAnalogSpeedRange.TabIndex = 5
  Me.LabelAnalogSpeedRange.Text = ".01 - 3"
  Me.Label49.AutoSize = True
  Me.Label49.Location = New System.Drawing.Point(20, 502)
  Me.Label49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label49.Name = "Label49"
  Me.Label49.Size = New System.Drawing.Size(106, 13)
  Me.Label49.TabIndex = 4
  Me.Label49.Text = "Speed Range: [mlps]"
  Me.Label48.AutoSize = True
  Me.Label48.Location = New System.Drawing.Point(20, 475)
  Me.Label48.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label48.Name = "Label48"
  Me.Label48.Size = New System.Drawing.Size(116, 13)
  Me.Label48.TabIndex = 3
  Me.Label48.Text = "Analog Signal Multiplier"
  Me.NumericUpDownAnalogSpeedMultiplier.Location = New System.Drawing.Point(155, 474)
  Me.NumericUpDownAnalogSpeedMultiplier.Margin = New System.Windows.Forms.Padding(2)
  Me.NumericUpDownAnalogSpeedMultiplier.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
  Me.NumericUpDownAnalogSpeedMultiplier.Name = "NumericUpDownAnalogSpeedMultiplier"
  Me.NumericUpDownAnalogSpeedMultiplier.Size = New System.Drawing.Size(151, 20)
  Me.NumericUpDownAnalogSpeedMultiplier.TabIndex = 2
  Me.Label42.AutoSize = True
  Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Label42.Location = New System.Drawing.Point(20, 24)
  Me.Label42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label42.Name = "Label42"
  Me.Label42.Size = New System.Drawing.Size(241, 29)
  Me.Label42.TabIndex = 1
  Me.Label42.Text = "Custom Firmware 22:"
  Me.RichTextBox2.Location = New System.Drawing.Point(22, 60)
  Me.RichTextBox2.Margin = New System.Windows.Forms.Padding(2)
  Me.RichTextBox2.Name = "RichTextBox2"
  Me.RichTextBox2.Size = New System.Drawing.Size(284, 394)
  Me.RichTextBox2.TabIndex = 0
  Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
  Me.TabPageZP025.Controls.Add(Me.Label68)
  Me.TabPageZP025.Controls.Add(Me.Label69)
  Me.TabPageZP025.Controls.Add(Me.Label64)
  Me.TabPageZP025.Controls.Add(Me.Label65)
  Me.TabPageZP025.Controls.Add(Me.Label66)
  Me.TabPageZP025.Controls.Add(Me.Label67)
  Me.TabPageZP025.Controls.Add(Me.Label62)
  Me.TabPageZP025.Controls.Add(Me.Label63)
  Me.TabPageZP025.Controls.Add(Me.Label61)
  Me.TabPageZP025.Controls.Add(Me.Label60)
  Me.TabPageZP025.Controls.Add(Me.Label59)
  Me.TabPageZP025.Controls.Add(Me.Label58)
  Me.TabPageZP025.Controls.Add(Me.Label57)
  Me.TabPageZP025.Controls.Add(Me.ButtonPatternedDispense)
  Me.TabPageZP025.Controls.Add(Me.Label56)
  Me.TabPageZP025.Controls.Add(Me.Label55)
  Me.TabPageZP025.Controls.Add(Me.NumericUpDownDispenseSpeed5)
  Me.TabPageZP025.Controls.Add(Me.NumericUpDownDispenseSpeed4)
  Me.TabPageZP025.Controls.Add(Me.NumericUpDownDispenseSpeed3)
  Me.TabPageZP025.Controls.Add(Me.NumericUpDownDispenseSpeed2)
  Me.TabPageZP025.Controls.Add(Me.NumericUpDownDispenseSpeed1)
  Me.TabPageZP025.Controls.Add(Me.NumericUpDownDispenseVolume5)
  Me.TabPageZP025.Controls.Add(Me.NumericUpDownDispenseVolume4)
  Me.TabPageZP025.Controls.Add(Me.NumericUpDownDispenseVolume3)
  Me.TabPageZP025.Controls.Add(Me.NumericUpDownDispenseVolume2)
  Me.TabPageZP025.Controls.Add(Me.NumericUpDownDispenseVolume1)
  Me.TabPageZP025.Controls.Add(Me.Label54)
  Me.TabPageZP025.Controls.Add(Me.Label53)
  Me.TabPageZP025.Controls.Add(Me.Label52)
  Me.TabPageZP025.Controls.Add(Me.Label51)
  Me.TabPageZP025.Controls.Add(Me.Label50)
  Me.TabPageZP025.Location = New System.Drawing.Point(4, 22)
  Me.TabPageZP025.Margin = New System.Windows.Forms.Padding(2)
  Me.TabPageZP025.Name = "TabPageZP025"
  Me.TabPageZP025.Size = New System.Drawing.Size(319, 561)
  Me.TabPageZP025.TabIndex = 7
  Me.TabPageZP025.Text = "ZP025"
  Me.TabPageZP025.UseVisualStyleBackColor = True
  Me.Label68.AutoSize = True
  Me.Label68.ForeColor = System.Drawing.Color.Gainsboro
  Me.Label68.Location = New System.Drawing.Point(272, 414)
  Me.Label68.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label68.Name = "Label68"
  Me.Label68.Size = New System.Drawing.Size(20, 13)
  Me.Label68.TabIndex = 29
  Me.Label68.Text = "Z0"
  Me.Label69.AutoSize = True
  Me.Label69.ForeColor = System.Drawing.Color.Gainsboro
  Me.Label69.Location = New System.Drawing.Point(152, 417)
  Me.Label69.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label69.Name = "Label69"
  Me.Label69.Size = New System.Drawing.Size(20, 13)
  Me.Label69.TabIndex = 28
  Me.Label69.Text = "Z5"
  Me.Label64.AutoSize = True
  Me.Label64.ForeColor = System.Drawing.Color.Gainsboro
  Me.Label64.Location = New System.Drawing.Point(272, 360)
  Me.Label64.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label64.Name = "Label64"
  Me.Label64.Size = New System.Drawing.Size(20, 13)
  Me.Label64.TabIndex = 27
  Me.Label64.Text = "Z9"
  Me.Label65.AutoSize = True
  Me.Label65.ForeColor = System.Drawing.Color.Gainsboro
  Me.Label65.Location = New System.Drawing.Point(152, 359)
  Me.Label65.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label65.Name = "Label65"
  Me.Label65.Size = New System.Drawing.Size(20, 13)
  Me.Label65.TabIndex = 26
  Me.Label65.Text = "Z4"
  Me.Label66.AutoSize = True
  Me.Label66.ForeColor = System.Drawing.Color.Gainsboro
  Me.Label66.Location = New System.Drawing.Point(272, 306)
  Me.Label66.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label66.Name = "Label66"
  Me.Label66.Size = New System.Drawing.Size(20, 13)
  Me.Label66.TabIndex = 25
  Me.Label66.Text = "Z8"
  Me.Label67.AutoSize = True
  Me.Label67.ForeColor = System.Drawing.Color.Gainsboro
  Me.Label67.Location = New System.Drawing.Point(152, 306)
  Me.Label67.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label67.Name = "Label67"
  Me.Label67.Size = New System.Drawing.Size(20, 13)
  Me.Label67.TabIndex = 24
  Me.Label67.Text = "Z3"
  Me.Label62.AutoSize = True
  Me.Label62.ForeColor = System.Drawing.Color.Gainsboro
  Me.Label62.Location = New System.Drawing.Point(272, 253)
  Me.Label62.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label62.Name = "Label62"
  Me.Label62.Size = New System.Drawing.Size(20, 13)
  Me.Label62.TabIndex = 23
  Me.Label62.Text = "Z7"
  Me.Label63.AutoSize = True
  Me.Label63.ForeColor = System.Drawing.Color.Gainsboro
  Me.Label63.Location = New System.Drawing.Point(152, 252)
  Me.Label63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label63.Name = "Label63"
  Me.Label63.Size = New System.Drawing.Size(20, 13)
  Me.Label63.TabIndex = 22
  Me.Label63.Text = "Z2"
  Me.Label61.AutoSize = True
  Me.Label61.ForeColor = System.Drawing.Color.Gainsboro
  Me.Label61.Location = New System.Drawing.Point(272, 199)
  Me.Label61.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label61.Name = "Label61"
  Me.Label61.Size = New System.Drawing.Size(20, 13)
  Me.Label61.TabIndex = 21
  Me.Label61.Text = "Z6"
  Me.Label60.AutoSize = True
  Me.Label60.ForeColor = System.Drawing.Color.Gainsboro
  Me.Label60.Location = New System.Drawing.Point(152, 198)
  Me.Label60.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label60.Name = "Label60"
  Me.Label60.Size = New System.Drawing.Size(20, 13)
  Me.Label60.TabIndex = 20
  Me.Label60.Text = "Z1"
  Me.Label59.AutoSize = True
  Me.Label59.ForeColor = System.Drawing.Color.Gainsboro
  Me.Label59.Location = New System.Drawing.Point(243, 523)
  Me.Label59.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label59.Name = "Label59"
  Me.Label59.Size = New System.Drawing.Size(36, 13)
  Me.Label59.TabIndex = 19
  Me.Label59.Text = "DM=1"
  Me.Label58.AutoSize = True
  Me.Label58.Location = New System.Drawing.Point(12, 49)
  Me.Label58.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label58.Name = "Label58"
  Me.Label58.Size = New System.Drawing.Size(306, 78)
  Me.Label58.TabIndex = 18
  Me.Label58.Text = resources.GetString("Label58.Text")
  Me.Label57.AutoSize = True
  Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Label57.Location = New System.Drawing.Point(76, 14)
  Me.Label57.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label57.Name = "Label57"
  Me.Label57.Size = New System.Drawing.Size(174, 24)
  Me.Label57.TabIndex = 17
  Me.Label57.Text = "Patterned Dispense"
  Me.ButtonPatternedDispense.FlatStyle = System.Windows.Forms.FlatStyle.Flat
  Me.ButtonPatternedDispense.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.ButtonPatternedDispense.Location = New System.Drawing.Point(38, 454)
  Me.ButtonPatternedDispense.Margin = New System.Windows.Forms.Padding(2)
  Me.ButtonPatternedDispense.Name = "ButtonPatternedDispense"
  Me.ButtonPatternedDispense.Size = New System.Drawing.Size(242, 65)
  Me.ButtonPatternedDispense.TabIndex = 16
  Me.ButtonPatternedDispense.Tag = "DS"
  Me.ButtonPatternedDispense.Text = "Start Patterned Dispense"
  Me.ButtonPatternedDispense.UseVisualStyleBackColor = True
  Me.Label56.AutoSize = True
  Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Label56.Location = New System.Drawing.Point(202, 138)
  Me.Label56.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label56.Name = "Label56"
  Me.Label56.Size = New System.Drawing.Size(93, 20)
  Me.Label56.TabIndex = 15
  Me.Label56.Text = "Speed mlps"
  Me.Label55.AutoSize = True
  Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Label55.Location = New System.Drawing.Point(82, 138)
  Me.Label55.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label55.Name = "Label55"
  Me.Label55.Size = New System.Drawing.Size(83, 20)
  Me.Label55.TabIndex = 15
  Me.Label55.Text = "Volume ml"
  Me.NumericUpDownDispenseSpeed5.DecimalPlaces = 3
  Me.NumericUpDownDispenseSpeed5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.NumericUpDownDispenseSpeed5.Location = New System.Drawing.Point(196, 389)
  Me.NumericUpDownDispenseSpeed5.Margin = New System.Windows.Forms.Padding(2)
  Me.NumericUpDownDispenseSpeed5.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
  Me.NumericUpDownDispenseSpeed5.Name = "NumericUpDownDispenseSpeed5"
  Me.NumericUpDownDispenseSpeed5.Size = New System.Drawing.Size(93, 26)
  Me.NumericUpDownDispenseSpeed5.TabIndex = 14
  Me.NumericUpDownDispenseSpeed5.Tag = "Z0"
  Me.NumericUpDownDispenseSpeed5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
  Me.NumericUpDownDispenseSpeed5.Value = New Decimal(New Integer() {1, 0, 0, 65536})
  Me.NumericUpDownDispenseSpeed4.DecimalPlaces = 3
  Me.NumericUpDownDispenseSpeed4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.NumericUpDownDispenseSpeed4.Location = New System.Drawing.Point(196, 335)
  Me.NumericUpDownDispenseSpeed4.Margin = New System.Windows.Forms.Padding(2)
  Me.NumericUpDownDispenseSpeed4.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
  Me.NumericUpDownDispenseSpeed4.Name = "NumericUpDownDispenseSpeed4"
  Me.NumericUpDownDispenseSpeed4.Size = New System.Drawing.Size(93, 26)
  Me.NumericUpDownDispenseSpeed4.TabIndex = 13
  Me.NumericUpDownDispenseSpeed4.Tag = "Z9"
  Me.NumericUpDownDispenseSpeed4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
  Me.NumericUpDownDispenseSpeed4.Value = New Decimal(New Integer() {1, 0, 0, 65536})
  Me.NumericUpDownDispenseSpeed3.DecimalPlaces = 3
  Me.NumericUpDownDispenseSpeed3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.NumericUpDownDispenseSpeed3.Location = New System.Drawing.Point(196, 280)
  Me.NumericUpDownDispenseSpeed3.Margin = New System.Windows.Forms.Padding(2)
  Me.NumericUpDownDispenseSpeed3.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
  Me.NumericUpDownDispenseSpeed3.Name = "NumericUpDownDispenseSpeed3"
  Me.NumericUpDownDispenseSpeed3.Size = New System.Drawing.Size(93, 26)
  Me.NumericUpDownDispenseSpeed3.TabIndex = 12
  Me.NumericUpDownDispenseSpeed3.Tag = "Z8"
  Me.NumericUpDownDispenseSpeed3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
  Me.NumericUpDownDispenseSpeed3.Value = New Decimal(New Integer() {1, 0, 0, 65536})
  Me.NumericUpDownDispenseSpeed2.DecimalPlaces = 3
  Me.NumericUpDownDispenseSpeed2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.NumericUpDownDispenseSpeed2.Location = New System.Drawing.Point(196, 226)
  Me.NumericUpDownDispenseSpeed2.Margin = New System.Windows.Forms.Padding(2)
  Me.NumericUpDownDispenseSpeed2.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
  Me.NumericUpDownDispenseSpeed2.Name = "NumericUpDownDispenseSpeed2"
  Me.NumericUpDownDispenseSpeed2.Size = New System.Drawing.Size(93, 26)
  Me.NumericUpDownDispenseSpeed2.TabIndex = 11
  Me.NumericUpDownDispenseSpeed2.Tag = "Z7"
  Me.NumericUpDownDispenseSpeed2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
  Me.NumericUpDownDispenseSpeed2.Value = New Decimal(New Integer() {1, 0, 0, 65536})
  Me.NumericUpDownDispenseSpeed1.DecimalPlaces = 3
  Me.NumericUpDownDispenseSpeed1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.NumericUpDownDispenseSpeed1.Location = New System.Drawing.Point(196, 171)
  Me.NumericUpDownDispenseSpeed1.Margin = New System.Windows.Forms.Padding(2)
  Me.NumericUpDownDispenseSpeed1.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
  Me.NumericUpDownDispenseSpeed1.Name = "NumericUpDownDispenseSpeed1"
  Me.NumericUpDownDispenseSpeed1.Size = New System.Drawing.Size(93, 26)
  Me.NumericUpDownDispenseSpeed1.TabIndex = 10
  Me.NumericUpDownDispenseSpeed1.Tag = "Z6"
  Me.NumericUpDownDispenseSpeed1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
  Me.NumericUpDownDispenseSpeed1.Value = New Decimal(New Integer() {1, 0, 0, 65536})
  Me.NumericUpDownDispenseVolume5.DecimalPlaces = 3
  Me.NumericUpDownDispenseVolume5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.NumericUpDownDispenseVolume5.Location = New System.Drawing.Point(80, 389)
  Me.NumericUpDownDispenseVolume5.Margin = New System.Windows.Forms.Padding(2)
  Me.NumericUpDownDispenseVolume5.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
  Me.NumericUpDownDispenseVolume5.Name = "NumericUpDownDispenseVolume5"
  Me.NumericUpDownDispenseVolume5.Size = New System.Drawing.Size(93, 26)
  Me.NumericUpDownDispenseVolume5.TabIndex = 9
  Me.NumericUpDownDispenseVolume5.Tag = "Z5"
  Me.NumericUpDownDispenseVolume5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
  Me.ToolTipInfo.SetToolTip(Me.NumericUpDownDispenseVolume5, "Enter dispense amount each portion of the dispense. Enter a Zero to have no dispe" &
       "nse for that portion of the sequese.")
  Me.NumericUpDownDispenseVolume4.DecimalPlaces = 3
  Me.NumericUpDownDispenseVolume4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.NumericUpDownDispenseVolume4.Location = New System.Drawing.Point(80, 335)
  Me.NumericUpDownDispenseVolume4.Margin = New System.Windows.Forms.Padding(2)
  Me.NumericUpDownDispenseVolume4.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
  Me.NumericUpDownDispenseVolume4.Name = "NumericUpDownDispenseVolume4"
  Me.NumericUpDownDispenseVolume4.Size = New System.Drawing.Size(93, 26)
  Me.NumericUpDownDispenseVolume4.TabIndex = 8
  Me.NumericUpDownDispenseVolume4.Tag = "Z4"
  Me.NumericUpDownDispenseVolume4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
  Me.ToolTipInfo.SetToolTip(Me.NumericUpDownDispenseVolume4, "Enter dispense amount each portion of the dispense. Enter a Zero to have no dispe" &
       "nse for that portion of the sequese.")
  Me.NumericUpDownDispenseVolume3.DecimalPlaces = 3
  Me.NumericUpDownDispenseVolume3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.NumericUpDownDispenseVolume3.Location = New System.Drawing.Point(80, 280)
  Me.NumericUpDownDispenseVolume3.Margin = New System.Windows.Forms.Padding(2)
  Me.NumericUpDownDispenseVolume3.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
  Me.NumericUpDownDispenseVolume3.Name = "NumericUpDownDispenseVolume3"
  Me.NumericUpDownDispenseVolume3.Size = New System.Drawing.Size(93, 26)
  Me.NumericUpDownDispenseVolume3.TabIndex = 7
  Me.NumericUpDownDispenseVolume3.Tag = "Z3"
  Me.NumericUpDownDispenseVolume3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
  Me.ToolTipInfo.SetToolTip(Me.NumericUpDownDispenseVolume3, "Enter dispense amount each portion of the dispense. Enter a Zero to have no dispe" &
       "nse for that portion of the sequese.")
  Me.NumericUpDownDispenseVolume2.DecimalPlaces = 3
  Me.NumericUpDownDispenseVolume2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.NumericUpDownDispenseVolume2.Location = New System.Drawing.Point(80, 226)
  Me.NumericUpDownDispenseVolume2.Margin = New System.Windows.Forms.Padding(2)
  Me.NumericUpDownDispenseVolume2.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
  Me.NumericUpDownDispenseVolume2.Name = "NumericUpDownDispenseVolume2"
  Me.NumericUpDownDispenseVolume2.Size = New System.Drawing.Size(93, 26)
  Me.NumericUpDownDispenseVolume2.TabIndex = 6
  Me.NumericUpDownDispenseVolume2.Tag = "Z2"
  Me.NumericUpDownDispenseVolume2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
  Me.ToolTipInfo.SetToolTip(Me.NumericUpDownDispenseVolume2, "Enter dispense amount each portion of the dispense. Enter a Zero to have no dispe" &
       "nse for that portion of the sequese.")
  Me.NumericUpDownDispenseVolume1.DecimalPlaces = 3
  Me.NumericUpDownDispenseVolume1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.NumericUpDownDispenseVolume1.Location = New System.Drawing.Point(80, 171)
  Me.NumericUpDownDispenseVolume1.Margin = New System.Windows.Forms.Padding(2)
  Me.NumericUpDownDispenseVolume1.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
  Me.NumericUpDownDispenseVolume1.Name = "NumericUpDownDispenseVolume1"
  Me.NumericUpDownDispenseVolume1.Size = New System.Drawing.Size(93, 26)
  Me.NumericUpDownDispenseVolume1.TabIndex = 5
  Me.NumericUpDownDispenseVolume1.Tag = "Z1"
  Me.NumericUpDownDispenseVolume1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
  Me.ToolTipInfo.SetToolTip(Me.NumericUpDownDispenseVolume1, "Enter dispense amount each portion of the dispense. Enter a Zero to have no dispe" &
       "nse for that portion of the sequese.")
  Me.Label54.AutoSize = True
  Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Label54.Location = New System.Drawing.Point(16, 391)
  Me.Label54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label54.Name = "Label54"
  Me.Label54.Size = New System.Drawing.Size(56, 20)
  Me.Label54.TabIndex = 4
  Me.Label54.Text = "Step 5"
  Me.Label53.AutoSize = True
  Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Label53.Location = New System.Drawing.Point(16, 336)
  Me.Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label53.Name = "Label53"
  Me.Label53.Size = New System.Drawing.Size(56, 20)
  Me.Label53.TabIndex = 3
  Me.Label53.Text = "Step 4"
  Me.Label52.AutoSize = True
  Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Label52.Location = New System.Drawing.Point(16, 282)
  Me.Label52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label52.Name = "Label52"
  Me.Label52.Size = New System.Drawing.Size(56, 20)
  Me.Label52.TabIndex = 2
  Me.Label52.Text = "Step 3"
  Me.Label51.AutoSize = True
  Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Label51.Location = New System.Drawing.Point(16, 228)
  Me.Label51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label51.Name = "Label51"
  Me.Label51.Size = New System.Drawing.Size(56, 20)
  Me.Label51.TabIndex = 1
  Me.Label51.Text = "Step 2"
  Me.Label50.AutoSize = True
  Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Label50.Location = New System.Drawing.Point(16, 173)
  Me.Label50.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label50.Name = "Label50"
  Me.Label50.Size = New System.Drawing.Size(56, 20)
  Me.Label50.TabIndex = 0
  Me.Label50.Text = "Step 1"
  Me.TabPageZP024.Controls.Add(Me.Label74)
  Me.TabPageZP024.Controls.Add(Me.Button1)
  Me.TabPageZP024.Controls.Add(Me.Label73)
  Me.TabPageZP024.Controls.Add(Me.Label72)
  Me.TabPageZP024.Controls.Add(Me.NumericUpDownAD)
  Me.TabPageZP024.Controls.Add(Me.Label71)
  Me.TabPageZP024.Controls.Add(Me.Label70)
  Me.TabPageZP024.Location = New System.Drawing.Point(4, 22)
  Me.TabPageZP024.Margin = New System.Windows.Forms.Padding(2)
  Me.TabPageZP024.Name = "TabPageZP024"
  Me.TabPageZP024.Size = New System.Drawing.Size(319, 561)
  Me.TabPageZP024.TabIndex = 8
  Me.TabPageZP024.Text = "ZP024"
  Me.TabPageZP024.UseVisualStyleBackColor = True
  Me.Label74.AutoSize = True
  Me.Label74.Location = New System.Drawing.Point(32, 514)
  Me.Label74.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label74.Name = "Label74"
  Me.Label74.Size = New System.Drawing.Size(243, 26)
  Me.Label74.TabIndex = 6
  Me.Label74.Text = "Press ""Save Settings"" Button for values to persist " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "through power cycles. "
  Me.Button1.Location = New System.Drawing.Point(27, 470)
  Me.Button1.Margin = New System.Windows.Forms.Padding(2)
  Me.Button1.Name = "Button1"
  Me.Button1.Size = New System.Drawing.Size(261, 37)
  Me.Button1.TabIndex = 5
  Me.Button1.Text = "Set Auto Dispense Amount"
  Me.Button1.UseVisualStyleBackColor = True
  Me.Label73.AutoSize = True
  Me.Label73.Location = New System.Drawing.Point(272, 434)
  Me.Label73.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label73.Name = "Label73"
  Me.Label73.Size = New System.Drawing.Size(17, 13)
  Me.Label73.TabIndex = 4
  Me.Label73.Text = "ml"
  Me.Label72.AutoSize = True
  Me.Label72.Location = New System.Drawing.Point(25, 433)
  Me.Label72.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label72.Name = "Label72"
  Me.Label72.Size = New System.Drawing.Size(115, 13)
  Me.Label72.TabIndex = 3
  Me.Label72.Text = "Auto Dispense Amount"
  Me.NumericUpDownAD.DecimalPlaces = 3
  Me.NumericUpDownAD.Location = New System.Drawing.Point(173, 431)
  Me.NumericUpDownAD.Margin = New System.Windows.Forms.Padding(2)
  Me.NumericUpDownAD.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
  Me.NumericUpDownAD.Name = "NumericUpDownAD"
  Me.NumericUpDownAD.Size = New System.Drawing.Size(90, 20)
  Me.NumericUpDownAD.TabIndex = 2
  Me.NumericUpDownAD.Tag = "AD"
  Me.NumericUpDownAD.Value = New Decimal(New Integer() {100, 0, 0, 0})
  Me.Label71.AutoSize = True
  Me.Label71.Location = New System.Drawing.Point(12, 57)
  Me.Label71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label71.Name = "Label71"
  Me.Label71.Size = New System.Drawing.Size(306, 273)
  Me.Label71.TabIndex = 1
  Me.Label71.Text = resources.GetString("Label71.Text")
  Me.Label70.AutoSize = True
  Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Label70.Location = New System.Drawing.Point(87, 22)
  Me.Label70.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
  Me.Label70.Name = "Label70"
  Me.Label70.Size = New System.Drawing.Size(144, 24)
  Me.Label70.TabIndex = 0
  Me.Label70.Text = "Digital Dispense"
  Me.ToolTipInfo.Active = False
  Me.ToolTipInfo.AutoPopDelay = 5000
  Me.ToolTipInfo.InitialDelay = 200
  Me.ToolTipInfo.IsBalloon = True
  Me.ToolTipInfo.ReshowDelay = 100
  Me.ToolTipInfo.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
  Me.ToolTipInfo.ToolTipTitle = "Information"
  Me.ToolTipInfo.UseFading = False
  Me.ToolTipWarning.Active = False
  Me.ToolTipWarning.AutoPopDelay = 5000
  Me.ToolTipWarning.BackColor = System.Drawing.Color.WhiteSmoke
  Me.ToolTipWarning.ForeColor = System.Drawing.Color.DimGray
  Me.ToolTipWarning.InitialDelay = 100
  Me.ToolTipWarning.ReshowDelay = 100
  Me.ToolTipWarning.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Warning
  Me.ToolTipWarning.ToolTipTitle = "Flag or Warning"
  Me.ToolTipWarning.UseFading = False
  Me.ToolTipError.Active = False
  Me.ToolTipError.AutoPopDelay = 5000
  Me.ToolTipError.InitialDelay = 100
  Me.ToolTipError.ReshowDelay = 100
  Me.ToolTipError.ToolTipIcon = System.Windows.Forms.ToolTipIcon.[Error]
  Me.ToolTipError.ToolTipTitle = "Error"
  Me.ToolTipError.UseFading = False
  Me.AcceptButton = Me.ButtonVent
  Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
  Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
  Me.BackColor = System.Drawing.Color.White
  Me.ClientSize = New System.Drawing.Size(878, 620)
  Me.Controls.Add(Me.TableLayoutPanel1)
  Me.Controls.Add(Me.MenuStrip1)
  Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
  Me.MainMenuStrip = Me.MenuStrip1
  Me.Name = "MainWindow"
  Me.Text = "PEM050_Interface"
  Me.MenuStrip1.ResumeLayout(False)
  Me.MenuStrip1.PerformLayout()
  Me.TableLayoutPanel1.ResumeLayout(False)
  Me.TableLayoutPanel2.ResumeLayout(False)
  Me.TableLayoutPanel4.ResumeLayout(False)
  Me.TableLayoutPanel4.PerformLayout()
  CType(Me.NumericUpDownVentPort, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownRefillPort, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownRefillAmount, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownRefillSpeed, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownRefillHold, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownVentHold, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownVentSpeed, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownVentAmount, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownDispensePort, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownDispenseAmount, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownDispenseSpeed, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownDispenseHold, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownSuckBackPort, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownSuckBackAmount, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownSuckBackSpeed, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownSuckBackHold, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownEmptyPort, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownEmptySpeed, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownEmptyHold, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownZeroPort, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownZeroSpeed, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownZeroHold, System.ComponentModel.ISupportInitialize).EndInit()
  Me.TableLayoutPanel5.ResumeLayout(False)
  Me.TableLayoutPanel7.ResumeLayout(False)
  Me.TableLayoutPanel9.ResumeLayout(False)
  Me.TableLayoutPanel9.PerformLayout()
  Me.TableLayoutPanel8.ResumeLayout(False)
  Me.TableLayoutPanel8.PerformLayout()
  Me.TableLayoutPanel10.ResumeLayout(False)
  Me.TableLayoutPanel10.PerformLayout()
  Me.TableLayoutPanel11.ResumeLayout(False)
  Me.TableLayoutPanel11.PerformLayout()
  Me.TableLayoutPanel13.ResumeLayout(False)
  Me.TableLayoutPanel13.PerformLayout()
  CType(Me.NumericUpDownRunCurrent, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownHoldCurrent, System.ComponentModel.ISupportInitialize).EndInit()
  Me.TableLayoutPanel14.ResumeLayout(False)
  Me.TableLayoutPanel14.PerformLayout()
  Me.TableLayoutPanel15.ResumeLayout(False)
  Me.TableLayoutPanel15.PerformLayout()
  Me.TableLayoutPanel16.ResumeLayout(False)
  Me.TableLayoutPanel16.PerformLayout()
  Me.TabControl1.ResumeLayout(False)
  Me.TabPageDocs.ResumeLayout(False)
  Me.TabPageDocs.PerformLayout()
  CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
  Me.TabPageTerminal.ResumeLayout(False)
  Me.TabPageTerminal.PerformLayout()
  Me.TabPageValves.ResumeLayout(False)
  Me.TableLayoutPanel3.ResumeLayout(False)
  Me.TableLayoutPanel3.PerformLayout()
  Me.TableLayoutPanel6.ResumeLayout(False)
  Me.TableLayoutPanel12.ResumeLayout(False)
  Me.TabPageUpdate.ResumeLayout(False)
  Me.TabPageUpdate.PerformLayout()
  CType(Me.NumericUpDownMaxPort, System.ComponentModel.ISupportInitialize).EndInit()
  Me.TabPageAdvanced.ResumeLayout(False)
  Me.TabPageAdvanced.PerformLayout()
  CType(Me.NumericUpDownStepConversion, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
  Me.TabPageZP018.ResumeLayout(False)
  Me.TabPageZP018.PerformLayout()
  CType(Me.NumericUpDownDZ, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownDY, System.ComponentModel.ISupportInitialize).EndInit()
  Me.TabPageZP022.ResumeLayout(False)
  Me.TabPageZP022.PerformLayout()
  CType(Me.NumericUpDownAnalogSpeedMultiplier, System.ComponentModel.ISupportInitialize).EndInit()
  Me.TabPageZP025.ResumeLayout(False)
  Me.TabPageZP025.PerformLayout()
  CType(Me.NumericUpDownDispenseSpeed5, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownDispenseSpeed4, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownDispenseSpeed3, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownDispenseSpeed2, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownDispenseSpeed1, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownDispenseVolume5, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownDispenseVolume4, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownDispenseVolume3, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownDispenseVolume2, System.ComponentModel.ISupportInitialize).EndInit()
  CType(Me.NumericUpDownDispenseVolume1, System.ComponentModel.ISupportInitialize).EndInit()
  Me.TabPageZP024.ResumeLayout(False)
  Me.TabPageZP024.PerformLayout()
  CType(Me.NumericUpDownAD, System.ComponentModel.ISupportInitialize).EndInit()
  Me.ResumeLayout(False)
  Me.PerformLayout()

 End Sub

End Class
