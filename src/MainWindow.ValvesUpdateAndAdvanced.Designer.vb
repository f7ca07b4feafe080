Partial Class MainWindow
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeValvesUpdateAndAdvanced()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainWindow))
        Me.ButtonTerminalSend1.Location = New System.Drawing.Point(228, 20)
        Me.ButtonTerminalSend1.Name = "ButtonTerminalSend1"
        Me.ButtonTerminalSend1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonTerminalSend1.TabIndex = 0
        Me.ButtonTerminalSend1.Text = "Send"
        Me.ToolTipInfo.SetToolTip(Me.ButtonTerminalSend1, "Send to Pump" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This button will send the entered command to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the left to the motor. ")
        Me.ButtonTerminalSend1.UseVisualStyleBackColor = True
        '
        'TabPageValves
        '
        Me.TabPageValves.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPageValves.Location = New System.Drawing.Point(4, 22)
        Me.TabPageValves.Name = "TabPageValves"
        Me.TabPageValves.Size = New System.Drawing.Size(319, 561)
        Me.TabPageValves.TabIndex = 3
        Me.TabPageValves.Text = "Valves"
        Me.TabPageValves.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label21, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label22, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label23, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label24, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel6, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel12, 0, 2)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 6
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 36.36364!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 63.63636!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(319, 561)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(3, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(313, 40)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Valve Operation (With Sensor Feedback)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(3, 225)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(313, 40)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "Valve Operation (No Sensor Feedback)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Location = New System.Drawing.Point(3, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(313, 40)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "The buttons below will use the sensor feedback to make sure all the valves are cl" &
    "osed before the allocated valve will open."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Location = New System.Drawing.Point(3, 265)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(313, 40)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "The buttons below will not use the sensor feedback, which will allow more than on" &
    "e valve to be open at a time."
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonOpenValve1, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonCloseValve1, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonOpenValve2, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonCloseValve2, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonOpenValve3, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonCloseValve3, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonOpenValve4, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonCloseValve4, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonOpenValve5, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonCloseValve5, 1, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonOpenValve6, 0, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonCloseValve6, 1, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonOpenAllValves, 0, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.ButtonCloseAllValves, 1, 6)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 308)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 7
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(313, 250)
        Me.TableLayoutPanel6.TabIndex = 10
        '
        'ButtonOpenValve1
        '
        Me.ButtonOpenValve1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOpenValve1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOpenValve1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpenValve1.Location = New System.Drawing.Point(3, 3)
        Me.ButtonOpenValve1.Name = "ButtonOpenValve1"
        Me.ButtonOpenValve1.Size = New System.Drawing.Size(150, 29)
        Me.ButtonOpenValve1.TabIndex = 0
        Me.ButtonOpenValve1.Tag = "O2=1"
        Me.ButtonOpenValve1.Text = "Open Valve 1"
        Me.ToolTipInfo.SetToolTip(Me.ButtonOpenValve1, "Opens associated valve(s) without sensor feedback." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "more than one valve can be open at a time. ")
        Me.ButtonOpenValve1.UseVisualStyleBackColor = True
        '
        'ButtonCloseValve1
        '
        Me.ButtonCloseValve1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCloseValve1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCloseValve1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCloseValve1.Location = New System.Drawing.Point(159, 3)
        Me.ButtonCloseValve1.Name = "ButtonCloseValve1"
        Me.ButtonCloseValve1.Size = New System.Drawing.Size(151, 29)
        Me.ButtonCloseValve1.TabIndex = 1
        Me.ButtonCloseValve1.Tag = "O2=0"
        Me.ButtonCloseValve1.Text = "Close Valve 1"
        Me.ToolTipInfo.SetToolTip(Me.ButtonCloseValve1, "Closes indicated valve(s)")
        Me.ButtonCloseValve1.UseVisualStyleBackColor = True
        '
        'ButtonOpenValve2
        '
        Me.ButtonOpenValve2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOpenValve2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOpenValve2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpenValve2.Location = New System.Drawing.Point(3, 38)
        Me.ButtonOpenValve2.Name = "ButtonOpenValve2"
        Me.ButtonOpenValve2.Size = New System.Drawing.Size(150, 29)
        Me.ButtonOpenValve2.TabIndex = 2
        Me.ButtonOpenValve2.Tag = "O3=1"
        Me.ButtonOpenValve2.Text = "Open Valve 2"
        Me.ToolTipInfo.SetToolTip(Me.ButtonOpenValve2, "Opens associated valve(s) without sensor feedback." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "more than one valve can be open at a time. ")
        Me.ButtonOpenValve2.UseVisualStyleBackColor = True
        '
        'ButtonCloseValve2
        '
        Me.ButtonCloseValve2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCloseValve2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCloseValve2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCloseValve2.Location = New System.Drawing.Point(159, 38)
        Me.ButtonCloseValve2.Name = "ButtonCloseValve2"
        Me.ButtonCloseValve2.Size = New System.Drawing.Size(151, 29)
        Me.ButtonCloseValve2.TabIndex = 3
        Me.ButtonCloseValve2.Tag = "O3=0"
        Me.ButtonCloseValve2.Text = "Close Valve 2"
        Me.ToolTipInfo.SetToolTip(Me.ButtonCloseValve2, "Closes indicated valve(s)")
        Me.ButtonCloseValve2.UseVisualStyleBackColor = True
        '
        'ButtonOpenValve3
        '
        Me.ButtonOpenValve3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOpenValve3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOpenValve3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpenValve3.Location = New System.Drawing.Point(3, 73)
        Me.ButtonOpenValve3.Name = "ButtonOpenValve3"
        Me.ButtonOpenValve3.Size = New System.Drawing.Size(150, 29)
        Me.ButtonOpenValve3.TabIndex = 4
        Me.ButtonOpenValve3.Tag = "O4=1"
        Me.ButtonOpenValve3.Text = "Open Valve 3"
        Me.ToolTipInfo.SetToolTip(Me.ButtonOpenValve3, "Opens associated valve(s) without sensor feedback." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "more than one valve can be open at a time. ")
        Me.ButtonOpenValve3.UseVisualStyleBackColor = True
        '
        'ButtonCloseValve3
        '
        Me.ButtonCloseValve3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCloseValve3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCloseValve3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCloseValve3.Location = New System.Drawing.Point(159, 73)
        Me.ButtonCloseValve3.Name = "ButtonCloseValve3"
        Me.ButtonCloseValve3.Size = New System.Drawing.Size(151, 29)
        Me.ButtonCloseValve3.TabIndex = 5
        Me.ButtonCloseValve3.Tag = "O4=0"
        Me.ButtonCloseValve3.Text = "Close Valve 3"
        Me.ToolTipInfo.SetToolTip(Me.ButtonCloseValve3, "Closes indicated valve(s)")
        Me.ButtonCloseValve3.UseVisualStyleBackColor = True
        '
        'ButtonOpenValve4
        '
        Me.ButtonOpenValve4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOpenValve4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOpenValve4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpenValve4.Location = New System.Drawing.Point(3, 108)
        Me.ButtonOpenValve4.Name = "ButtonOpenValve4"
        Me.ButtonOpenValve4.Size = New System.Drawing.Size(150, 29)
        Me.ButtonOpenValve4.TabIndex = 6
        Me.ButtonOpenValve4.Tag = "O9=1"
        Me.ButtonOpenValve4.Text = "Open Valve 4"
        Me.ToolTipInfo.SetToolTip(Me.ButtonOpenValve4, "Opens associated valve(s) without sensor feedback." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "more than one valve can be open at a time. ")
        Me.ButtonOpenValve4.UseVisualStyleBackColor = True
        '
        'ButtonCloseValve4
        '
        Me.ButtonCloseValve4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCloseValve4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCloseValve4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCloseValve4.Location = New System.Drawing.Point(159, 108)
        Me.ButtonCloseValve4.Name = "ButtonCloseValve4"
        Me.ButtonCloseValve4.Size = New System.Drawing.Size(151, 29)
        Me.ButtonCloseValve4.TabIndex = 7
        Me.ButtonCloseValve4.Tag = "O9=0"
        Me.ButtonCloseValve4.Text = "Close Valve 4"
        Me.ToolTipInfo.SetToolTip(Me.ButtonCloseValve4, "Closes indicated valve(s)")
        Me.ButtonCloseValve4.UseVisualStyleBackColor = True
        '
        'ButtonOpenValve5
        '
        Me.ButtonOpenValve5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOpenValve5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOpenValve5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpenValve5.Location = New System.Drawing.Point(3, 143)
        Me.ButtonOpenValve5.Name = "ButtonOpenValve5"
        Me.ButtonOpenValve5.Size = New System.Drawing.Size(150, 29)
        Me.ButtonOpenValve5.TabIndex = 8
        Me.ButtonOpenValve5.Tag = "O10=1"
        Me.ButtonOpenValve5.Text = "Open Valve 5"
        Me.ToolTipInfo.SetToolTip(Me.ButtonOpenValve5, "Opens associated valve(s) without sensor feedback." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "more than one valve can be open at a time. ")
        Me.ButtonOpenValve5.UseVisualStyleBackColor = True
        '
        'ButtonCloseValve5
        '
        Me.ButtonCloseValve5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCloseValve5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCloseValve5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCloseValve5.Location = New System.Drawing.Point(159, 143)
        Me.ButtonCloseValve5.Name = "ButtonCloseValve5"
        Me.ButtonCloseValve5.Size = New System.Drawing.Size(151, 29)
        Me.ButtonCloseValve5.TabIndex = 9
        Me.ButtonCloseValve5.Tag = "O10=0"
        Me.ButtonCloseValve5.Text = "Close Valve 5"
        Me.ToolTipInfo.SetToolTip(Me.ButtonCloseValve5, "Closes indicated valve(s)")
        Me.ButtonCloseValve5.UseVisualStyleBackColor = True
        '
        'ButtonOpenValve6
        '
        Me.ButtonOpenValve6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOpenValve6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOpenValve6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpenValve6.Location = New System.Drawing.Point(3, 178)
        Me.ButtonOpenValve6.Name = "ButtonOpenValve6"
        Me.ButtonOpenValve6.Size = New System.Drawing.Size(150, 29)
        Me.ButtonOpenValve6.TabIndex = 10
        Me.ButtonOpenValve6.Tag = "O11=1"
        Me.ButtonOpenValve6.Text = "Open Valve 6"
        Me.ToolTipInfo.SetToolTip(Me.ButtonOpenValve6, "Opens associated valve(s) without sensor feedback." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "more than one valve can be open at a time. ")
        Me.ButtonOpenValve6.UseVisualStyleBackColor = True
        '
        'ButtonCloseValve6
        '
        Me.ButtonCloseValve6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCloseValve6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCloseValve6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCloseValve6.Location = New System.Drawing.Point(159, 178)
        Me.ButtonCloseValve6.Name = "ButtonCloseValve6"
        Me.ButtonCloseValve6.Size = New System.Drawing.Size(151, 29)
        Me.ButtonCloseValve6.TabIndex = 11
        Me.ButtonCloseValve6.Tag = "O11=0"
        Me.ButtonCloseValve6.Text = "Close Valve 6"
        Me.ToolTipInfo.SetToolTip(Me.ButtonCloseValve6, "Closes indicated valve(s)")
        Me.ButtonCloseValve6.UseVisualStyleBackColor = True
        '
        'ButtonOpenAllValves
        '
        Me.ButtonOpenAllValves.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOpenAllValves.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOpenAllValves.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpenAllValves.Location = New System.Drawing.Point(3, 213)
        Me.ButtonOpenAllValves.Name = "ButtonOpenAllValves"
        Me.ButtonOpenAllValves.Size = New System.Drawing.Size(150, 34)
        Me.ButtonOpenAllValves.TabIndex = 12
        Me.ButtonOpenAllValves.Tag = "1"
        Me.ButtonOpenAllValves.Text = "Open All Valves"
        Me.ToolTipInfo.SetToolTip(Me.ButtonOpenAllValves, "Opens associated valve(s) without sensor feedback." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "more than one valve can be open at a time. ")
        Me.ButtonOpenAllValves.UseVisualStyleBackColor = True
        '
        'ButtonCloseAllValves
        '
        Me.ButtonCloseAllValves.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCloseAllValves.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCloseAllValves.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCloseAllValves.Location = New System.Drawing.Point(159, 213)
        Me.ButtonCloseAllValves.Name = "ButtonCloseAllValves"
        Me.ButtonCloseAllValves.Size = New System.Drawing.Size(151, 34)
        Me.ButtonCloseAllValves.TabIndex = 13
        Me.ButtonCloseAllValves.Tag = "0"
        Me.ButtonCloseAllValves.Text = "Close All Valves"
        Me.ToolTipInfo.SetToolTip(Me.ButtonCloseAllValves, "Closes indicated valve(s)")
        Me.ButtonCloseAllValves.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 2
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonOpenValve1Only, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonOpenValve2Only, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonOpenValve3Only, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonOpenValve4Only, 1, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonOpenValve5Only, 0, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonOpenValve6Only, 1, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.ButtonCloseValve, 0, 3)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(3, 83)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 4
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(313, 139)
        Me.TableLayoutPanel12.TabIndex = 11
        '
        'ButtonOpenValve1Only
        '
        Me.ButtonOpenValve1Only.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOpenValve1Only.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOpenValve1Only.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpenValve1Only.Location = New System.Drawing.Point(3, 3)
        Me.ButtonOpenValve1Only.Name = "ButtonOpenValve1Only"
        Me.ButtonOpenValve1Only.Size = New System.Drawing.Size(150, 28)
        Me.ButtonOpenValve1Only.TabIndex = 0
        Me.ButtonOpenValve1Only.Tag = "PO=1"
        Me.ButtonOpenValve1Only.Text = "Open Valve 1"
        Me.ToolTipInfo.SetToolTip(Me.ButtonOpenValve1Only, "Opens valve # indicated. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: uses feedback sensor, so only one port can" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "be open at a time. ")
        Me.ButtonOpenValve1Only.UseVisualStyleBackColor = True
        '
        'ButtonOpenValve2Only
        '
        Me.ButtonOpenValve2Only.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOpenValve2Only.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOpenValve2Only.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpenValve2Only.Location = New System.Drawing.Point(159, 3)
        Me.ButtonOpenValve2Only.Name = "ButtonOpenValve2Only"
        Me.ButtonOpenValve2Only.Size = New System.Drawing.Size(151, 28)
        Me.ButtonOpenValve2Only.TabIndex = 1
        Me.ButtonOpenValve2Only.Tag = "PO=2"
        Me.ButtonOpenValve2Only.Text = "Open Valve 2"
        Me.ToolTipInfo.SetToolTip(Me.ButtonOpenValve2Only, "Opens valve # indicated. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: uses feedback sensor, so only one port can" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "be open at a time. ")
        Me.ButtonOpenValve2Only.UseVisualStyleBackColor = True
        '
        'ButtonOpenValve3Only
        '
        Me.ButtonOpenValve3Only.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOpenValve3Only.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOpenValve3Only.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpenValve3Only.Location = New System.Drawing.Point(3, 37)
        Me.ButtonOpenValve3Only.Name = "ButtonOpenValve3Only"
        Me.ButtonOpenValve3Only.Size = New System.Drawing.Size(150, 28)
        Me.ButtonOpenValve3Only.TabIndex = 2
        Me.ButtonOpenValve3Only.Tag = "PO=3"
        Me.ButtonOpenValve3Only.Text = "Open Valve 3"
        Me.ToolTipInfo.SetToolTip(Me.ButtonOpenValve3Only, "Opens valve # indicated. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: uses feedback sensor, so only one port can" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "be open at a time. ")
        Me.ButtonOpenValve3Only.UseVisualStyleBackColor = True
        '
        'ButtonOpenValve4Only
        '
        Me.ButtonOpenValve4Only.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOpenValve4Only.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOpenValve4Only.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpenValve4Only.Location = New System.Drawing.Point(159, 37)
        Me.ButtonOpenValve4Only.Name = "ButtonOpenValve4Only"
        Me.ButtonOpenValve4Only.Size = New System.Drawing.Size(151, 28)
        Me.ButtonOpenValve4Only.TabIndex = 3
        Me.ButtonOpenValve4Only.Tag = "PO=4"
        Me.ButtonOpenValve4Only.Text = "Open Valve 4"
        Me.ToolTipInfo.SetToolTip(Me.ButtonOpenValve4Only, "Opens valve # indicated. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: uses feedback sensor, so only one port can" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "be open at a time. ")
        Me.ButtonOpenValve4Only.UseVisualStyleBackColor = True
        '
        'ButtonOpenValve5Only
        '
        Me.ButtonOpenValve5Only.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOpenValve5Only.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOpenValve5Only.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpenValve5Only.Location = New System.Drawing.Point(3, 71)
        Me.ButtonOpenValve5Only.Name = "ButtonOpenValve5Only"
        Me.ButtonOpenValve5Only.Size = New System.Drawing.Size(150, 28)
        Me.ButtonOpenValve5Only.TabIndex = 4
        Me.ButtonOpenValve5Only.Tag = "PO=5"
        Me.ButtonOpenValve5Only.Text = "Open Valve 5"
        Me.ToolTipInfo.SetToolTip(Me.ButtonOpenValve5Only, "Opens valve # indicated. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: uses feedback sensor, so only one port can" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "be open at a time. ")
        Me.ButtonOpenValve5Only.UseVisualStyleBackColor = True
        '
        'ButtonOpenValve6Only
        '
        Me.ButtonOpenValve6Only.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOpenValve6Only.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOpenValve6Only.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpenValve6Only.Location = New System.Drawing.Point(159, 71)
        Me.ButtonOpenValve6Only.Name = "ButtonOpenValve6Only"
        Me.ButtonOpenValve6Only.Size = New System.Drawing.Size(151, 28)
        Me.ButtonOpenValve6Only.TabIndex = 5
        Me.ButtonOpenValve6Only.Tag = "PO=6"
        Me.ButtonOpenValve6Only.Text = "Open Valve 6"
        Me.ToolTipInfo.SetToolTip(Me.ButtonOpenValve6Only, "Opens valve # indicated. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: uses feedback sensor, so only one port can" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "be open at a time. ")
        Me.ButtonOpenValve6Only.UseVisualStyleBackColor = True
        '
        'ButtonCloseValve
        '
        Me.ButtonCloseValve.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonCloseValve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCloseValve.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCloseValve.Location = New System.Drawing.Point(3, 105)
        Me.ButtonCloseValve.Name = "ButtonCloseValve"
        Me.ButtonCloseValve.Size = New System.Drawing.Size(150, 31)
        Me.ButtonCloseValve.TabIndex = 6
        Me.ButtonCloseValve.Tag = "PO=0"
        Me.ButtonCloseValve.Text = "Close Valves"
        Me.ToolTipInfo.SetToolTip(Me.ButtonCloseValve, "Closes open port using sensor feedback.")
        Me.ButtonCloseValve.UseVisualStyleBackColor = True
        '
        'TabPageUpdate
        '
        Me.TabPageUpdate.AutoScroll = True
        Me.TabPageUpdate.Controls.Add(Me.ButtonFirmwareNotes)
        Me.TabPageUpdate.Controls.Add(Me.LabelFirmware)
        Me.TabPageUpdate.Controls.Add(Me.LabelFirmwareVersion)
        Me.TabPageUpdate.Controls.Add(Me.LabelRefills)
        Me.TabPageUpdate.Controls.Add(Me.LabelSaves)
        Me.TabPageUpdate.Controls.Add(Me.LabelProgrammingStatus)
        Me.TabPageUpdate.Controls.Add(Me.LabelDataReceived)
        Me.TabPageUpdate.Controls.Add(Me.LabelDataSent)
        Me.TabPageUpdate.Controls.Add(Me.ProgressBarProgrammingStatus)
        Me.TabPageUpdate.Controls.Add(Me.Button2)
        Me.TabPageUpdate.Controls.Add(Me.ButtonClearProgram)
        Me.TabPageUpdate.Controls.Add(Me.ButtonProgramLog)
        Me.TabPageUpdate.Controls.Add(Me.ButtonProgramPEM)
        Me.TabPageUpdate.Controls.Add(Me.ComboBoxProgramVersion)
        Me.TabPageUpdate.Controls.Add(Me.Label5)
        Me.TabPageUpdate.Controls.Add(Me.Label4)
        Me.TabPageUpdate.Controls.Add(Me.NumericUpDownMaxPort)
        Me.TabPageUpdate.Controls.Add(Me.LabelPumpAvailable)
        Me.TabPageUpdate.Controls.Add(Me.Label2)
        Me.TabPageUpdate.Controls.Add(Me.CheckBoxProgrammingMode)
        Me.TabPageUpdate.Location = New System.Drawing.Point(4, 22)
        Me.TabPageUpdate.Name = "TabPageUpdate"
        Me.TabPageUpdate.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageUpdate.Size = New System.Drawing.Size(319, 561)
        Me.TabPageUpdate.TabIndex = 1
        Me.TabPageUpdate.Text = "Update"
        Me.TabPageUpdate.UseVisualStyleBackColor = True
        '
        'ButtonFirmwareNotes
        '
        Me.ButtonFirmwareNotes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFirmwareNotes.Location = New System.Drawing.Point(170, 10)
        Me.ButtonFirmwareNotes.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonFirmwareNotes.Name = "ButtonFirmwareNotes"
        Me.ButtonFirmwareNotes.Size = New System.Drawing.Size(101, 20)
        Me.ButtonFirmwareNotes.TabIndex = 20
        Me.ButtonFirmwareNotes.Text = "Firmware Notes"
        Me.ToolTipInfo.SetToolTip(Me.ButtonFirmwareNotes, "Provides a condenced list of notes for the firmware" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "currently installed on the pump. ")
        Me.ButtonFirmwareNotes.UseVisualStyleBackColor = True
        Me.ButtonFirmwareNotes.Visible = False
        '
        'LabelFirmware
        '
        Me.LabelFirmware.AutoSize = True
        Me.LabelFirmware.Location = New System.Drawing.Point(46, 14)
        Me.LabelFirmware.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelFirmware.Name = "LabelFirmware"
        Me.LabelFirmware.Size = New System.Drawing.Size(89, 13)
        Me.LabelFirmware.TabIndex = 19
        Me.LabelFirmware.Text = "Current Firmware:"
        Me.LabelFirmware.Visible = False
        '
        'LabelFirmwareVersion
        '
        Me.LabelFirmwareVersion.AutoSize = True
        Me.LabelFirmwareVersion.Location = New System.Drawing.Point(136, 14)
        Me.LabelFirmwareVersion.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelFirmwareVersion.Name = "LabelFirmwareVersion"
        Me.LabelFirmwareVersion.Size = New System.Drawing.Size(16, 13)
        Me.LabelFirmwareVersion.TabIndex = 18
        Me.LabelFirmwareVersion.Text = "..."
        Me.ToolTipInfo.SetToolTip(Me.LabelFirmwareVersion, "Version of the firmware installed on the pump " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that is connected. if the version is 0.0.0 the the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "original firmware version is installed before the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "version indicator was made available. ")
        Me.LabelFirmwareVersion.Visible = False
        '
        'LabelRefills
        '
        Me.LabelRefills.AutoSize = True
        Me.LabelRefills.Location = New System.Drawing.Point(232, 539)
        Me.LabelRefills.Name = "LabelRefills"
        Me.LabelRefills.Size = New System.Drawing.Size(47, 13)
        Me.LabelRefills.TabIndex = 11
        Me.LabelRefills.Text = "Refills: 0"
        Me.ToolTipInfo.SetToolTip(Me.LabelRefills, "The pumps usage is tracked by the number of refills" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "performed. ")
        '
        'LabelSaves
        '
        Me.LabelSaves.AutoSize = True
        Me.LabelSaves.Location = New System.Drawing.Point(144, 539)
        Me.LabelSaves.Name = "LabelSaves"
        Me.LabelSaves.Size = New System.Drawing.Size(49, 13)
        Me.LabelSaves.TabIndex = 12
        Me.LabelSaves.Text = "Saves: 0"
        Me.ToolTipInfo.SetToolTip(Me.LabelSaves, "Number of saves the pump has been commanded to perform. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The pump has been designed to save after every 50 refills so " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that a record of the pump's usage can be kept. ")
        '
        'LabelProgrammingStatus
        '
        Me.LabelProgrammingStatus.AutoSize = True
        Me.LabelProgrammingStatus.ForeColor = System.Drawing.Color.Gray
        Me.LabelProgrammingStatus.Location = New System.Drawing.Point(41, 438)
        Me.LabelProgrammingStatus.Name = "LabelProgrammingStatus"
        Me.LabelProgrammingStatus.Size = New System.Drawing.Size(101, 13)
        Me.LabelProgrammingStatus.TabIndex = 10
        Me.LabelProgrammingStatus.Text = "Programming Status"
        '
        'LabelDataReceived
        '
        Me.LabelDataReceived.AutoSize = True
        Me.LabelDataReceived.ForeColor = System.Drawing.Color.Gray
        Me.LabelDataReceived.Location = New System.Drawing.Point(41, 501)
        Me.LabelDataReceived.Name = "LabelDataReceived"
        Me.LabelDataReceived.Size = New System.Drawing.Size(79, 13)
        Me.LabelDataReceived.TabIndex = 10
        Me.LabelDataReceived.Text = "Data Received"
        '
        'LabelDataSent
        '
        Me.LabelDataSent.AutoSize = True
        Me.LabelDataSent.ForeColor = System.Drawing.Color.Gray
        Me.LabelDataSent.Location = New System.Drawing.Point(41, 482)
        Me.LabelDataSent.Name = "LabelDataSent"
        Me.LabelDataSent.Size = New System.Drawing.Size(55, 13)
        Me.LabelDataSent.TabIndex = 10
        Me.LabelDataSent.Text = "Data Sent"
        '
        'ProgressBarProgrammingStatus
        '
        Me.ProgressBarProgrammingStatus.BackColor = System.Drawing.Color.White
        Me.ProgressBarProgrammingStatus.Location = New System.Drawing.Point(44, 456)
        Me.ProgressBarProgrammingStatus.Name = "ProgressBarProgrammingStatus"
        Me.ProgressBarProgrammingStatus.Size = New System.Drawing.Size(229, 23)
        Me.ProgressBarProgrammingStatus.TabIndex = 9
        Me.ToolTipInfo.SetToolTip(Me.ProgressBarProgrammingStatus, "Programming status indicator.")
        Me.ProgressBarProgrammingStatus.Visible = False
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(44, 331)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(229, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Restart Program"
        Me.ToolTipInfo.SetToolTip(Me.Button2, "Restart Program:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is equivelant to power cycling the pump " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with out having to actually power cycle the pump. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The pump will loose its encoder count and need to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zero. ")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ButtonClearProgram
        '
        Me.ButtonClearProgram.Enabled = False
        Me.ButtonClearProgram.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClearProgram.Location = New System.Drawing.Point(44, 289)
        Me.ButtonClearProgram.Name = "ButtonClearProgram"
        Me.ButtonClearProgram.Size = New System.Drawing.Size(229, 23)
        Me.ButtonClearProgram.TabIndex = 7
        Me.ButtonClearProgram.Text = "Clear Program"
        Me.ToolTipInfo.SetToolTip(Me.ButtonClearProgram, "Clear program:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This button will erase the program from the pump.")
        Me.ButtonClearProgram.UseVisualStyleBackColor = True
        '
        'ButtonProgramLog
        '
        Me.ButtonProgramLog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonProgramLog.Location = New System.Drawing.Point(44, 412)
        Me.ButtonProgramLog.Name = "ButtonProgramLog"
        Me.ButtonProgramLog.Size = New System.Drawing.Size(229, 23)
        Me.ButtonProgramLog.TabIndex = 7
        Me.ButtonProgramLog.Text = "Show Program Log"
        Me.ToolTipInfo.SetToolTip(Me.ButtonProgramLog, "This will show all errors received durring programming. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ButtonProgramLog.UseVisualStyleBackColor = True
        Me.ButtonProgramLog.Visible = False
        '
        'ButtonProgramPEM
        '
        Me.ButtonProgramPEM.Enabled = False
        Me.ButtonProgramPEM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonProgramPEM.Location = New System.Drawing.Point(44, 374)
        Me.ButtonProgramPEM.Name = "ButtonProgramPEM"
        Me.ButtonProgramPEM.Size = New System.Drawing.Size(229, 23)
        Me.ButtonProgramPEM.TabIndex = 7
        Me.ButtonProgramPEM.Text = "Program PEM050"
        Me.ToolTipInfo.SetToolTip(Me.ButtonProgramPEM, "Program PEM050" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Will program the pump with the set number of ports" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and program selected above. ")
        Me.ButtonProgramPEM.UseVisualStyleBackColor = True
        '
        'ComboBoxProgramVersion
        '
        Me.ComboBoxProgramVersion.Enabled = False
        Me.ComboBoxProgramVersion.FormattingEnabled = True
        Me.ComboBoxProgramVersion.Items.AddRange(New Object() {"Standard V8 (Current)", "Standard V7", "Standard V6", "Standard V5", "Digital Dispense Start", "ZP001", "ZP004", "ZP005", "ZP006", "ZP007", "ZP009", "ZP011", "ZP012", "ZP013", "ZP014", "ZP016", "ZP017", "ZP018", "ZP019", "ZP020", "ZP021", "ZP022", "ZP024", "ZP025", "ZP026", "ZP027", "ZP028", "ZP029", "ZP031", "CP0001"})
        Me.ComboBoxProgramVersion.Location = New System.Drawing.Point(44, 251)
        Me.ComboBoxProgramVersion.Name = "ComboBoxProgramVersion"
        Me.ComboBoxProgramVersion.Size = New System.Drawing.Size(230, 21)
        Me.ComboBoxProgramVersion.TabIndex = 6
        Me.ComboBoxProgramVersion.Text = "Standard V8 (Current)"
        Me.ToolTipInfo.SetToolTip(Me.ComboBoxProgramVersion, "Version select. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lets the user select from all available firmware" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "version to install on the pump. For questions on" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "custom firmware contact northwind fluidics.")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(41, 234)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Select Program:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(41, 187)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Number of Ports:"
        '
        'NumericUpDownMaxPort
        '
        Me.NumericUpDownMaxPort.Enabled = False
        Me.NumericUpDownMaxPort.Location = New System.Drawing.Point(44, 204)
        Me.NumericUpDownMaxPort.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDownMaxPort.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownMaxPort.Name = "NumericUpDownMaxPort"
        Me.NumericUpDownMaxPort.Size = New System.Drawing.Size(229, 20)
        Me.NumericUpDownMaxPort.TabIndex = 4
        Me.NumericUpDownMaxPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownMaxPort, resources.GetString("NumericUpDownMaxPort.ToolTip"))
        Me.NumericUpDownMaxPort.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'LabelPumpAvailable
        '
        Me.LabelPumpAvailable.AutoSize = True
        Me.LabelPumpAvailable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPumpAvailable.Location = New System.Drawing.Point(104, 130)
        Me.LabelPumpAvailable.Name = "LabelPumpAvailable"
        Me.LabelPumpAvailable.Size = New System.Drawing.Size(119, 17)
        Me.LabelPumpAvailable.TabIndex = 3
        Me.LabelPumpAvailable.Text = "Pump Available"
        Me.LabelPumpAvailable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(297, 78)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBoxProgrammingMode
        '
        Me.CheckBoxProgrammingMode.AutoSize = True
        Me.CheckBoxProgrammingMode.Location = New System.Drawing.Point(44, 150)
        Me.CheckBoxProgrammingMode.Name = "CheckBoxProgrammingMode"
        Me.CheckBoxProgrammingMode.Size = New System.Drawing.Size(195, 30)
        Me.CheckBoxProgrammingMode.TabIndex = 0
        Me.CheckBoxProgrammingMode.Text = "Programming Mode " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Stops Background Communication)"
        Me.ToolTipInfo.SetToolTip(Me.CheckBoxProgrammingMode, "Enables programming mode")
        Me.CheckBoxProgrammingMode.UseVisualStyleBackColor = True
        '
        'TabPageAdvanced
        '
        Me.TabPageAdvanced.AutoScroll = True
        Me.TabPageAdvanced.Controls.Add(Me.ComboBox2)
        Me.TabPageAdvanced.Controls.Add(Me.ComboBox3)
        Me.TabPageAdvanced.Controls.Add(Me.ComboBox1)
        Me.TabPageAdvanced.Controls.Add(Me.NumericUpDownStepConversion)
        Me.TabPageAdvanced.Controls.Add(Me.NumericUpDown2)
        Me.TabPageAdvanced.Controls.Add(Me.NumericUpDown1)
        Me.TabPageAdvanced.Controls.Add(Me.CheckBoxStopAtHardStop)
        Me.TabPageAdvanced.Controls.Add(Me.CheckBoxZeroToFill)
        Me.TabPageAdvanced.Controls.Add(Me.TextBoxDeviceName)
        Me.TabPageAdvanced.Controls.Add(Me.Label35)
        Me.TabPageAdvanced.Controls.Add(Me.Label34)
        Me.TabPageAdvanced.Controls.Add(Me.Label32)
        Me.TabPageAdvanced.Controls.Add(Me.Label33)
        Me.TabPageAdvanced.Controls.Add(Me.Label31)
        Me.TabPageAdvanced.Controls.Add(Me.Label30)
        Me.TabPageAdvanced.Controls.Add(Me.Label39)
        Me.TabPageAdvanced.Controls.Add(Me.Label40)
        Me.TabPageAdvanced.Controls.Add(Me.Label38)
        Me.TabPageAdvanced.Controls.Add(Me.Label29)
        Me.TabPageAdvanced.Controls.Add(Me.Label27)
        Me.TabPageAdvanced.Controls.Add(Me.Label28)
        Me.TabPageAdvanced.Controls.Add(Me.Label26)
        Me.TabPageAdvanced.Controls.Add(Me.ButtonBD11)
        Me.TabPageAdvanced.Controls.Add(Me.ButtonBD38)
        Me.TabPageAdvanced.Controls.Add(Me.ButtonBD96)
        Me.TabPageAdvanced.Controls.Add(Me.Label25)
        Me.TabPageAdvanced.Controls.Add(Me.ButtonBD19)
        Me.TabPageAdvanced.Controls.Add(Me.ButtonBD48)
        Me.TabPageAdvanced.Controls.Add(Me.ButtonCK1)
        Me.TabPageAdvanced.Controls.Add(Me.ButtonCK0)
        Me.TabPageAdvanced.Controls.Add(Me.ButtonEM3)
        Me.TabPageAdvanced.Controls.Add(Me.ButtonPY1)
        Me.TabPageAdvanced.Controls.Add(Me.ButtonEM2)
        Me.TabPageAdvanced.Controls.Add(Me.ButtonPY0)
        Me.TabPageAdvanced.Controls.Add(Me.ButtonEM1)
        Me.TabPageAdvanced.Controls.Add(Me.ButtonEM0)
        Me.TabPageAdvanced.Location = New System.Drawing.Point(4, 22)
        Me.TabPageAdvanced.Name = "TabPageAdvanced"
        Me.TabPageAdvanced.Size = New System.Drawing.Size(319, 561)
        Me.TabPageAdvanced.TabIndex = 4
        Me.TabPageAdvanced.Text = "Advance Settings"
        Me.TabPageAdvanced.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(16, 310)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(283, 21)
        Me.ComboBox2.TabIndex = 6
        Me.ComboBox2.Visible = False
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"0-5 VDC", "0-10 VDC", "0-20 mA", "4-20 mA"})
        Me.ComboBox3.Location = New System.Drawing.Point(16, 353)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(283, 21)
        Me.ComboBox3.TabIndex = 6
        Me.ComboBox3.Text = "0-5 VDC"
        Me.ComboBox3.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Input:    High =True;            Open = False", "Input:    High =True;            Open = True", "Input:    Low = True;            Open = False", "Input:    Low = True;            Open = True", "Output: True = Low VDC;   False = Open", "Output: True = Open;         False = Low VDC", "Output: True = High VDC; False = Open", "Output: True = Open;         False = High VDC"})
        Me.ComboBox1.Location = New System.Drawing.Point(16, 267)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(283, 21)
        Me.ComboBox1.TabIndex = 6
        Me.ComboBox1.Visible = False
        '
        'NumericUpDownStepConversion
        '
        Me.NumericUpDownStepConversion.Location = New System.Drawing.Point(216, 523)
        Me.NumericUpDownStepConversion.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDownStepConversion.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownStepConversion.Name = "NumericUpDownStepConversion"
        Me.NumericUpDownStepConversion.Size = New System.Drawing.Size(77, 20)
        Me.NumericUpDownStepConversion.TabIndex = 4
        Me.NumericUpDownStepConversion.Tag = "A9"
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownStepConversion, resources.GetString("NumericUpDownStepConversion.ToolTip"))
        Me.NumericUpDownStepConversion.Value = New Decimal(New Integer() {813, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(216, 478)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(77, 20)
        Me.NumericUpDown2.TabIndex = 4
        Me.NumericUpDown2.Tag = "DF"
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDown2, "It has been observed that the first dispense after a " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "refill can be off by a small amount. setting this parameter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "allows for fine tune calibration of the first dispense after" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a refill. ")
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(216, 450)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(77, 20)
        Me.NumericUpDown1.TabIndex = 4
        Me.NumericUpDown1.Tag = "CI"
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDown1, "After every refill the pump has the option to move " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with the valves closed to pressurize or relieve pressure " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "inside the pump to help with first dispense calibrations. ")
        '
        'CheckBoxStopAtHardStop
        '
        Me.CheckBoxStopAtHardStop.AutoSize = True
        Me.CheckBoxStopAtHardStop.Location = New System.Drawing.Point(178, 409)
        Me.CheckBoxStopAtHardStop.Name = "CheckBoxStopAtHardStop"
        Me.CheckBoxStopAtHardStop.Size = New System.Drawing.Size(112, 17)
        Me.CheckBoxStopAtHardStop.TabIndex = 3
        Me.CheckBoxStopAtHardStop.Tag = "ZT"
        Me.CheckBoxStopAtHardStop.Text = "Stop At Hard Stop"
        Me.ToolTipInfo.SetToolTip(Me.CheckBoxStopAtHardStop, "The pump after zeroing will return to the working zone " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "causing the pump to displace some fluid in the process. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To prevent that secondary motion set this parameter. ")
        Me.CheckBoxStopAtHardStop.UseVisualStyleBackColor = True
        '
        'CheckBoxZeroToFill
        '
        Me.CheckBoxZeroToFill.AutoSize = True
        Me.CheckBoxZeroToFill.Location = New System.Drawing.Point(35, 409)
        Me.CheckBoxZeroToFill.Name = "CheckBoxZeroToFill"
        Me.CheckBoxZeroToFill.Size = New System.Drawing.Size(79, 17)
        Me.CheckBoxZeroToFill.TabIndex = 3
        Me.CheckBoxZeroToFill.Tag = "ZA"
        Me.CheckBoxZeroToFill.Text = "Zero To Fill"
        Me.ToolTipInfo.SetToolTip(Me.CheckBoxZeroToFill, "When zeroing the pump checking this parameter will tell the pump " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to fill the pump while zeroing. while the default is to dispense while " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zeroing. ")
        Me.CheckBoxZeroToFill.UseVisualStyleBackColor = True
        '
        'TextBoxDeviceName
        '
        Me.TextBoxDeviceName.Location = New System.Drawing.Point(189, 78)
        Me.TextBoxDeviceName.Name = "TextBoxDeviceName"
        Me.TextBoxDeviceName.Size = New System.Drawing.Size(73, 20)
        Me.TextBoxDeviceName.TabIndex = 2
        Me.ToolTipInfo.SetToolTip(Me.TextBoxDeviceName, "Sets device name, must be single ASCII character.")
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(136, 525)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(65, 13)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Steps per ml"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(58, 480)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(143, 13)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "First Dispense Compensation"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(13, 506)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(158, 13)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "Software Conversion Ratio"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(83, 452)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(118, 13)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Pressure Compensation"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(13, 431)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(144, 13)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "Advanced Refill Options"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(13, 385)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(141, 13)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Advanced Zero Options"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(13, 291)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(120, 13)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "Digtial Pin 2 Setting"
        Me.Label39.Visible = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(13, 333)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(112, 13)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "Analog Pin Setting"
        Me.Label40.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(13, 248)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(120, 13)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "Digital Pin 1 Setting"
        Me.Label38.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(13, 153)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(90, 13)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "Set Baud Rate"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(13, 108)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(125, 13)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "Set CheckSum Mode"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(175, 62)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(106, 13)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "Set Device Name"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(13, 62)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(94, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Set Party Mode"
        '
        'ButtonBD11
        '
        Me.ButtonBD11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBD11.Location = New System.Drawing.Point(16, 213)
        Me.ButtonBD11.Name = "ButtonBD11"
        Me.ButtonBD11.Size = New System.Drawing.Size(62, 23)
        Me.ButtonBD11.TabIndex = 0
        Me.ButtonBD11.Tag = "BD=11"
        Me.ButtonBD11.Text = "115200"
        Me.ToolTipInfo.SetToolTip(Me.ButtonBD11, "recommended to not change. However, if desired this can be changed to change comm" &
        "unication speed.")
        Me.ButtonBD11.UseVisualStyleBackColor = True
        '
        'ButtonBD38
        '
        Me.ButtonBD38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBD38.Location = New System.Drawing.Point(229, 179)
        Me.ButtonBD38.Name = "ButtonBD38"
        Me.ButtonBD38.Size = New System.Drawing.Size(62, 23)
        Me.ButtonBD38.TabIndex = 0
        Me.ButtonBD38.Tag = "BD=38"
        Me.ButtonBD38.Text = "38400"
        Me.ToolTipInfo.SetToolTip(Me.ButtonBD38, "recommended to not change. However, if desired this can be changed to change comm" &
        "unication speed.")
        Me.ButtonBD38.UseVisualStyleBackColor = True
        '
        'ButtonBD96
        '
        Me.ButtonBD96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBD96.Location = New System.Drawing.Point(87, 179)
        Me.ButtonBD96.Name = "ButtonBD96"
        Me.ButtonBD96.Size = New System.Drawing.Size(62, 23)
        Me.ButtonBD96.TabIndex = 0
        Me.ButtonBD96.Tag = "BD=96"
        Me.ButtonBD96.Text = "9600"
        Me.ToolTipInfo.SetToolTip(Me.ButtonBD96, "recommended to not change. However, if desired this can be changed to change comm" &
        "unication speed.")
        Me.ButtonBD96.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(13, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(94, 13)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Set Echo Mode"
        '
        'ButtonBD19
        '
        Me.ButtonBD19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBD19.Location = New System.Drawing.Point(158, 179)
        Me.ButtonBD19.Name = "ButtonBD19"
        Me.ButtonBD19.Size = New System.Drawing.Size(62, 23)
        Me.ButtonBD19.TabIndex = 0
        Me.ButtonBD19.Tag = "BD=19"
        Me.ButtonBD19.Text = "19200"
        Me.ToolTipInfo.SetToolTip(Me.ButtonBD19, "recommended to not change. However, if desired this can be changed to change comm" &
        "unication speed.")
        Me.ButtonBD19.UseVisualStyleBackColor = True
        '
        'ButtonBD48
        '
        Me.ButtonBD48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBD48.Location = New System.Drawing.Point(16, 179)
        Me.ButtonBD48.Name = "ButtonBD48"
        Me.ButtonBD48.Size = New System.Drawing.Size(62, 23)
        Me.ButtonBD48.TabIndex = 0
        Me.ButtonBD48.Tag = "BD=48"
        Me.ButtonBD48.Text = "4800"
        Me.ToolTipInfo.SetToolTip(Me.ButtonBD48, "recommended to not change. However, if desired this can be changed to change comm" &
        "unication speed.")
        Me.ButtonBD48.UseVisualStyleBackColor = True
        '
        'ButtonCK1
        '
        Me.ButtonCK1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCK1.Location = New System.Drawing.Point(87, 124)
        Me.ButtonCK1.Name = "ButtonCK1"
        Me.ButtonCK1.Size = New System.Drawing.Size(62, 23)
        Me.ButtonCK1.TabIndex = 0
        Me.ButtonCK1.Tag = "CK=1"
        Me.ButtonCK1.Text = "CK=1"
        Me.ToolTipInfo.SetToolTip(Me.ButtonCK1, "Sets check sum mode on pump. See manual for more information. ")
    End Sub

End Class
