Partial Class MainWindow
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeStatusAndTerminal()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainWindow))
        Me.NumericUpDownDispenseHold.Name = "NumericUpDownDispenseHold"
        Me.NumericUpDownDispenseHold.Size = New System.Drawing.Size(96, 22)
        Me.NumericUpDownDispenseHold.TabIndex = 11
        Me.NumericUpDownDispenseHold.Tag = "DD"
        Me.NumericUpDownDispenseHold.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownDispenseHold, resources.GetString("NumericUpDownDispenseHold.ToolTip"))
        '
        'NumericUpDownSuckBackPort
        '
        Me.NumericUpDownSuckBackPort.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownSuckBackPort.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownSuckBackPort.Location = New System.Drawing.Point(127, 152)
        Me.NumericUpDownSuckBackPort.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDownSuckBackPort.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSuckBackPort.Name = "NumericUpDownSuckBackPort"
        Me.NumericUpDownSuckBackPort.Size = New System.Drawing.Size(95, 22)
        Me.NumericUpDownSuckBackPort.TabIndex = 11
        Me.NumericUpDownSuckBackPort.Tag = "SP"
        Me.NumericUpDownSuckBackPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownSuckBackPort, resources.GetString("NumericUpDownSuckBackPort.ToolTip"))
        Me.NumericUpDownSuckBackPort.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownSuckBackAmount
        '
        Me.NumericUpDownSuckBackAmount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownSuckBackAmount.DecimalPlaces = 3
        Me.NumericUpDownSuckBackAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownSuckBackAmount.Location = New System.Drawing.Point(229, 152)
        Me.NumericUpDownSuckBackAmount.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownSuckBackAmount.Name = "NumericUpDownSuckBackAmount"
        Me.NumericUpDownSuckBackAmount.Size = New System.Drawing.Size(95, 22)
        Me.NumericUpDownSuckBackAmount.TabIndex = 11
        Me.NumericUpDownSuckBackAmount.Tag = "SB"
        Me.NumericUpDownSuckBackAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownSuckBackAmount, resources.GetString("NumericUpDownSuckBackAmount.ToolTip"))
        '
        'NumericUpDownSuckBackSpeed
        '
        Me.NumericUpDownSuckBackSpeed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownSuckBackSpeed.DecimalPlaces = 3
        Me.NumericUpDownSuckBackSpeed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownSuckBackSpeed.Location = New System.Drawing.Point(331, 152)
        Me.NumericUpDownSuckBackSpeed.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDownSuckBackSpeed.Name = "NumericUpDownSuckBackSpeed"
        Me.NumericUpDownSuckBackSpeed.Size = New System.Drawing.Size(95, 22)
        Me.NumericUpDownSuckBackSpeed.TabIndex = 11
        Me.NumericUpDownSuckBackSpeed.Tag = "SV"
        Me.NumericUpDownSuckBackSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownSuckBackSpeed, resources.GetString("NumericUpDownSuckBackSpeed.ToolTip"))
        '
        'NumericUpDownSuckBackHold
        '
        Me.NumericUpDownSuckBackHold.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownSuckBackHold.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownSuckBackHold.Location = New System.Drawing.Point(433, 152)
        Me.NumericUpDownSuckBackHold.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownSuckBackHold.Name = "NumericUpDownSuckBackHold"
        Me.NumericUpDownSuckBackHold.Size = New System.Drawing.Size(96, 22)
        Me.NumericUpDownSuckBackHold.TabIndex = 11
        Me.NumericUpDownSuckBackHold.Tag = "SD"
        Me.NumericUpDownSuckBackHold.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownSuckBackHold, resources.GetString("NumericUpDownSuckBackHold.ToolTip"))
        '
        'NumericUpDownEmptyPort
        '
        Me.NumericUpDownEmptyPort.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownEmptyPort.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownEmptyPort.Location = New System.Drawing.Point(127, 189)
        Me.NumericUpDownEmptyPort.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDownEmptyPort.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownEmptyPort.Name = "NumericUpDownEmptyPort"
        Me.NumericUpDownEmptyPort.Size = New System.Drawing.Size(95, 22)
        Me.NumericUpDownEmptyPort.TabIndex = 11
        Me.NumericUpDownEmptyPort.Tag = "EP"
        Me.NumericUpDownEmptyPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownEmptyPort, resources.GetString("NumericUpDownEmptyPort.ToolTip"))
        Me.NumericUpDownEmptyPort.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownEmptySpeed
        '
        Me.NumericUpDownEmptySpeed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownEmptySpeed.DecimalPlaces = 3
        Me.NumericUpDownEmptySpeed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownEmptySpeed.Location = New System.Drawing.Point(331, 189)
        Me.NumericUpDownEmptySpeed.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDownEmptySpeed.Name = "NumericUpDownEmptySpeed"
        Me.NumericUpDownEmptySpeed.Size = New System.Drawing.Size(95, 22)
        Me.NumericUpDownEmptySpeed.TabIndex = 11
        Me.NumericUpDownEmptySpeed.Tag = "EV"
        Me.NumericUpDownEmptySpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownEmptySpeed, resources.GetString("NumericUpDownEmptySpeed.ToolTip"))
        '
        'NumericUpDownEmptyHold
        '
        Me.NumericUpDownEmptyHold.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownEmptyHold.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownEmptyHold.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownEmptyHold.Location = New System.Drawing.Point(433, 189)
        Me.NumericUpDownEmptyHold.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownEmptyHold.Name = "NumericUpDownEmptyHold"
        Me.NumericUpDownEmptyHold.Size = New System.Drawing.Size(96, 22)
        Me.NumericUpDownEmptyHold.TabIndex = 11
        Me.NumericUpDownEmptyHold.Tag = "ED"
        Me.NumericUpDownEmptyHold.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownEmptyHold, resources.GetString("NumericUpDownEmptyHold.ToolTip"))
        '
        'NumericUpDownZeroPort
        '
        Me.NumericUpDownZeroPort.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownZeroPort.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownZeroPort.Location = New System.Drawing.Point(127, 226)
        Me.NumericUpDownZeroPort.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDownZeroPort.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownZeroPort.Name = "NumericUpDownZeroPort"
        Me.NumericUpDownZeroPort.Size = New System.Drawing.Size(95, 22)
        Me.NumericUpDownZeroPort.TabIndex = 11
        Me.NumericUpDownZeroPort.Tag = "ZP"
        Me.NumericUpDownZeroPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownZeroPort, "Zero Port:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zero port is the port that opens during the refill action. " & Global.Microsoft.VisualBasic.ChrW(13) &
                Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Value is set using the variable ZP, and can be set to any port between 1 and the max " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "number of ports available to the pump")
        Me.NumericUpDownZeroPort.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownZeroSpeed
        '
        Me.NumericUpDownZeroSpeed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownZeroSpeed.DecimalPlaces = 3
        Me.NumericUpDownZeroSpeed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownZeroSpeed.Location = New System.Drawing.Point(331, 226)
        Me.NumericUpDownZeroSpeed.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDownZeroSpeed.Name = "NumericUpDownZeroSpeed"
        Me.NumericUpDownZeroSpeed.Size = New System.Drawing.Size(95, 22)
        Me.NumericUpDownZeroSpeed.TabIndex = 11
        Me.NumericUpDownZeroSpeed.Tag = "ZV"
        Me.NumericUpDownZeroSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownZeroSpeed, resources.GetString("NumericUpDownZeroSpeed.ToolTip"))
        '
        'NumericUpDownZeroHold
        '
        Me.NumericUpDownZeroHold.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDownZeroHold.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownZeroHold.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownZeroHold.Location = New System.Drawing.Point(433, 226)
        Me.NumericUpDownZeroHold.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownZeroHold.Name = "NumericUpDownZeroHold"
        Me.NumericUpDownZeroHold.Size = New System.Drawing.Size(96, 22)
        Me.NumericUpDownZeroHold.TabIndex = 11
        Me.NumericUpDownZeroHold.Tag = "ZD"
        Me.NumericUpDownZeroHold.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownZeroHold, resources.GetString("NumericUpDownZeroHold.ToolTip"))
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel5.ColumnCount = 5
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.85711!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.85711!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.85711!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.58073!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.84794!))
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonClearErrors, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonStopActions, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonSave, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonPause, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ButtonResume, 4, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 355)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(533, 36)
        Me.TableLayoutPanel5.TabIndex = 6
        '
        'ButtonClearErrors
        '
        Me.ButtonClearErrors.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonClearErrors.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClearErrors.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClearErrors.Location = New System.Drawing.Point(278, 4)
        Me.ButtonClearErrors.Name = "ButtonClearErrors"
        Me.ButtonClearErrors.Size = New System.Drawing.Size(130, 28)
        Me.ButtonClearErrors.TabIndex = 8
        Me.ButtonClearErrors.Tag = "XI"
        Me.ButtonClearErrors.Text = "Clear Errors"
        Me.ToolTipInfo.SetToolTip(Me.ButtonClearErrors, resources.GetString("ButtonClearErrors.ToolTip"))
        Me.ButtonClearErrors.UseVisualStyleBackColor = True
        '
        'ButtonStopActions
        '
        Me.ButtonStopActions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonStopActions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonStopActions.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStopActions.Location = New System.Drawing.Point(141, 4)
        Me.ButtonStopActions.Name = "ButtonStopActions"
        Me.ButtonStopActions.Size = New System.Drawing.Size(130, 28)
        Me.ButtonStopActions.TabIndex = 7
        Me.ButtonStopActions.Tag = "QT"
        Me.ButtonStopActions.Text = "Stop Actions"
        Me.ToolTipInfo.SetToolTip(Me.ButtonStopActions, "Stop actions: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This actuall sends two commands QT=1 to tell the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to q" &
                "uit any current actions. And SL 0 to tell the motor " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to stop any motion commands currently in place. ")
        Me.ButtonStopActions.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(4, 4)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(130, 28)
        Me.ButtonSave.TabIndex = 6
        Me.ButtonSave.Tag = "SI"
        Me.ButtonSave.Text = "Save Settings"
        Me.ToolTipInfo.SetToolTip(Me.ButtonSave, resources.GetString("ButtonSave.ToolTip"))
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonPause
        '
        Me.ButtonPause.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonPause.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPause.Location = New System.Drawing.Point(415, 4)
        Me.ButtonPause.Name = "ButtonPause"
        Me.ButtonPause.Size = New System.Drawing.Size(49, 28)
        Me.ButtonPause.TabIndex = 9
        Me.ButtonPause.Text = "Pause"
        Me.ToolTipInfo.SetToolTip(Me.ButtonPause, resources.GetString("ButtonPause.ToolTip"))
        Me.ButtonPause.UseVisualStyleBackColor = True
        '
        'ButtonResume
        '
        Me.ButtonResume.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonResume.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonResume.Location = New System.Drawing.Point(471, 4)
        Me.ButtonResume.Name = "ButtonResume"
        Me.ButtonResume.Size = New System.Drawing.Size(58, 28)
        Me.ButtonResume.TabIndex = 10
        Me.ButtonResume.Text = "Resume"
        Me.ToolTipInfo.SetToolTip(Me.ButtonResume, resources.GetString("ButtonResume.ToolTip"))
        Me.ButtonResume.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel7.ColumnCount = 3
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.ProgressBarAmountAvailable, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.TableLayoutPanel9, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.TableLayoutPanel8, 2, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 519)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(533, 65)
        Me.TableLayoutPanel7.TabIndex = 7
        '
        'ProgressBarAmountAvailable
        '
        Me.ProgressBarAmountAvailable.BackColor = System.Drawing.Color.White
        Me.ProgressBarAmountAvailable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProgressBarAmountAvailable.Location = New System.Drawing.Point(110, 4)
        Me.ProgressBarAmountAvailable.Name = "ProgressBarAmountAvailable"
        Me.ProgressBarAmountAvailable.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ProgressBarAmountAvailable.RightToLeftLayout = True
        Me.ProgressBarAmountAvailable.Size = New System.Drawing.Size(311, 57)
        Me.ProgressBarAmountAvailable.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBarAmountAvailable.TabIndex = 1
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.LabelRemainingText, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.LabelAmountRemaining, 0, 1)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 2
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(99, 57)
        Me.TableLayoutPanel9.TabIndex = 0
        '
        'LabelRemainingText
        '
        Me.LabelRemainingText.AutoSize = True
        Me.LabelRemainingText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRemainingText.Location = New System.Drawing.Point(3, 0)
        Me.LabelRemainingText.Name = "LabelRemainingText"
        Me.LabelRemainingText.Size = New System.Drawing.Size(93, 28)
        Me.LabelRemainingText.TabIndex = 0
        Me.LabelRemainingText.Text = "Unavailable Dispense Amount"
        Me.LabelRemainingText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelRemainingText.Visible = False
        '
        'LabelAmountRemaining
        '
        Me.LabelAmountRemaining.AutoSize = True
        Me.LabelAmountRemaining.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAmountRemaining.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAmountRemaining.Location = New System.Drawing.Point(3, 28)
        Me.LabelAmountRemaining.Name = "LabelAmountRemaining"
        Me.LabelAmountRemaining.Size = New System.Drawing.Size(93, 29)
        Me.LabelAmountRemaining.TabIndex = 1
        Me.LabelAmountRemaining.Tag = "AR"
        Me.LabelAmountRemaining.Text = "0"
        Me.LabelAmountRemaining.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.LabelAmountRemaining, resources.GetString("LabelAmountRemaining.ToolTip"))
        Me.LabelAmountRemaining.Visible = False
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.Label16, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.LabelAmountAvailable, 0, 1)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(428, 4)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 2
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(101, 57)
        Me.TableLayoutPanel8.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Location = New System.Drawing.Point(3, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(95, 28)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Amount" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Available"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelAmountAvailable
        '
        Me.LabelAmountAvailable.AutoSize = True
        Me.LabelAmountAvailable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelAmountAvailable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAmountAvailable.Location = New System.Drawing.Point(3, 28)
        Me.LabelAmountAvailable.Name = "LabelAmountAvailable"
        Me.LabelAmountAvailable.Size = New System.Drawing.Size(95, 29)
        Me.LabelAmountAvailable.TabIndex = 1
        Me.LabelAmountAvailable.Tag = "AA"
        Me.LabelAmountAvailable.Text = "0"
        Me.LabelAmountAvailable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.LabelAmountAvailable, "Amount Available" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This indicates the amount that is inside the pump " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "currently " &
                "and can be dispensed without additional " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "refills. ")
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel10.ColumnCount = 4
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.LabelReady, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelMotorMoving, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelMotorStall, 2, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelRefillRequired, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.TableLayoutPanel11, 3, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelValveClosing, 3, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelSensor, 2, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelValveOpening, 1, 1)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(3, 437)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 2
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(533, 76)
        Me.TableLayoutPanel10.TabIndex = 8
        '
        'LabelReady
        '
        Me.LabelReady.AutoSize = True
        Me.LabelReady.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelReady.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelReady.Location = New System.Drawing.Point(4, 1)
        Me.LabelReady.Name = "LabelReady"
        Me.LabelReady.Size = New System.Drawing.Size(126, 36)
        Me.LabelReady.TabIndex = 1
        Me.LabelReady.Text = "Ready"
        Me.LabelReady.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.LabelReady, "Ready Indicator:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Indicates that there are no pending actions, and the pump" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i" &
                "s ready for the next action command to be issued. Can also " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "be viewed as a pump completed signal. ")
        '
        'LabelMotorMoving
        '
        Me.LabelMotorMoving.AutoSize = True
        Me.LabelMotorMoving.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelMotorMoving.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMotorMoving.Location = New System.Drawing.Point(137, 1)
        Me.LabelMotorMoving.Name = "LabelMotorMoving"
        Me.LabelMotorMoving.Size = New System.Drawing.Size(126, 36)
        Me.LabelMotorMoving.TabIndex = 2
        Me.LabelMotorMoving.Text = "Motor Moving"
        Me.LabelMotorMoving.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.LabelMotorMoving, "Motor moving:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Displays the status of the MV parameter, which indicates" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if th" &
                "e motor is currently moving. (Read only parameter)")
        '
        'LabelMotorStall
        '
        Me.LabelMotorStall.AutoSize = True
        Me.LabelMotorStall.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelMotorStall.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMotorStall.Location = New System.Drawing.Point(270, 1)
        Me.LabelMotorStall.Name = "LabelMotorStall"
        Me.LabelMotorStall.Size = New System.Drawing.Size(126, 36)
        Me.LabelMotorStall.TabIndex = 0
        Me.LabelMotorStall.Text = "Motor Stall"
        Me.LabelMotorStall.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.LabelMotorStall, resources.GetString("LabelMotorStall.ToolTip"))
        '
        'LabelRefillRequired
        '
        Me.LabelRefillRequired.AutoSize = True
        Me.LabelRefillRequired.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRefillRequired.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRefillRequired.Location = New System.Drawing.Point(4, 38)
        Me.LabelRefillRequired.Name = "LabelRefillRequired"
        Me.LabelRefillRequired.Size = New System.Drawing.Size(126, 37)
        Me.LabelRefillRequired.TabIndex = 2
        Me.LabelRefillRequired.Text = "Refill Required"
        Me.LabelRefillRequired.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.LabelRefillRequired, resources.GetString("LabelRefillRequired.ToolTip"))
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 2
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.13761!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.86238!))
        Me.TableLayoutPanel11.Controls.Add(Me.LabelErrorNumber, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label14, 0, 0)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(403, 4)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(126, 30)
        Me.TableLayoutPanel11.TabIndex = 6
        '
        'LabelErrorNumber
        '
        Me.LabelErrorNumber.AutoSize = True
        Me.LabelErrorNumber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelErrorNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelErrorNumber.Location = New System.Drawing.Point(85, 0)
        Me.LabelErrorNumber.Name = "LabelErrorNumber"
        Me.LabelErrorNumber.Size = New System.Drawing.Size(38, 30)
        Me.LabelErrorNumber.TabIndex = 3
        Me.LabelErrorNumber.Tag = "ER"
        Me.LabelErrorNumber.Text = "0"
        Me.LabelErrorNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.LabelErrorNumber, "Error Codes:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The error code helps to diagnose commun" &
                "ication issues like a bad command being sent or motor stalls being returned.")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 30)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Error #:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelValveClosing
        '
        Me.LabelValveClosing.AutoSize = True
        Me.LabelValveClosing.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelValveClosing.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelValveClosing.Location = New System.Drawing.Point(403, 38)
        Me.LabelValveClosing.Name = "LabelValveClosing"
        Me.LabelValveClosing.Size = New System.Drawing.Size(126, 37)
        Me.LabelValveClosing.TabIndex = 5
        Me.LabelValveClosing.Text = "Valve Closing"
        Me.LabelValveClosing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.LabelValveClosing, resources.GetString("LabelValveClosing.ToolTip"))
        '
        'LabelSensor
        '
        Me.LabelSensor.AutoSize = True
        Me.LabelSensor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSensor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSensor.Location = New System.Drawing.Point(270, 38)
        Me.LabelSensor.Name = "LabelSensor"
        Me.LabelSensor.Size = New System.Drawing.Size(126, 37)
        Me.LabelSensor.TabIndex = 3
        Me.LabelSensor.Text = "Sensor"
        Me.LabelSensor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.LabelSensor, "Sensor Indicator" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This indicator is to tell the user that a valve is open. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "Primarilly used for verification purposes. ")
        '
        'LabelValveOpening
        '
        Me.LabelValveOpening.AutoSize = True
        Me.LabelValveOpening.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelValveOpening.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelValveOpening.Location = New System.Drawing.Point(137, 38)
        Me.LabelValveOpening.Name = "LabelValveOpening"
        Me.LabelValveOpening.Size = New System.Drawing.Size(126, 37)
        Me.LabelValveOpening.TabIndex = 4
        Me.LabelValveOpening.Text = "Valve Opening"
        Me.LabelValveOpening.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.LabelValveOpening, resources.GetString("LabelValveOpening.ToolTip"))
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 6
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.24037!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.187251!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.37317!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel13.Controls.Add(Me.Label3, 4, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.ButtonStartConstRun, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label13, 2, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDownRunCurrent, 3, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDownHoldCurrent, 5, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(3, 313)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(533, 36)
        Me.TableLayoutPanel13.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(357, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 36)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Hold Current"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonStartConstRun
        '
        Me.ButtonStartConstRun.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonStartConstRun.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonStartConstRun.Location = New System.Drawing.Point(3, 3)
        Me.ButtonStartConstRun.Name = "ButtonStartConstRun"
        Me.ButtonStartConstRun.Size = New System.Drawing.Size(118, 30)
        Me.ButtonStartConstRun.TabIndex = 6
        Me.ButtonStartConstRun.Tag = ""
        Me.ButtonStartConstRun.Text = "Constant Run"
        Me.ToolTipInfo.SetToolTip(Me.ButtonStartConstRun, resources.GetString("ButtonStartConstRun.ToolTip"))
        Me.ButtonStartConstRun.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(144, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(118, 36)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Run Current"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDownRunCurrent
        '
        Me.NumericUpDownRunCurrent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownRunCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownRunCurrent.Location = New System.Drawing.Point(268, 3)
        Me.NumericUpDownRunCurrent.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownRunCurrent.Name = "NumericUpDownRunCurrent"
        Me.NumericUpDownRunCurrent.Size = New System.Drawing.Size(83, 26)
        Me.NumericUpDownRunCurrent.TabIndex = 2
        Me.NumericUpDownRunCurrent.Tag = "RC"
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownRunCurrent, resources.GetString("NumericUpDownRunCurrent.ToolTip"))
        Me.NumericUpDownRunCurrent.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownHoldCurrent
        '
        Me.NumericUpDownHoldCurrent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumericUpDownHoldCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownHoldCurrent.Location = New System.Drawing.Point(446, 3)
        Me.NumericUpDownHoldCurrent.Name = "NumericUpDownHoldCurrent"
        Me.NumericUpDownHoldCurrent.Size = New System.Drawing.Size(84, 26)
        Me.NumericUpDownHoldCurrent.TabIndex = 3
        Me.NumericUpDownHoldCurrent.Tag = "HC"
        Me.ToolTipInfo.SetToolTip(Me.NumericUpDownHoldCurrent, resources.GetString("NumericUpDownHoldCurrent.ToolTip"))
        Me.NumericUpDownHoldCurrent.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 3
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.Label11, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.TableLayoutPanel15, 2, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.LabelNotification, 1, 0)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(533, 34)
        Me.TableLayoutPanel14.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(354, 34)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Pumping Actions"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 1
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.Label18, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.LabelConnectionStatus, 0, 1)
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(438, 3)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 2
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(86, 27)
        Me.TableLayoutPanel15.TabIndex = 5
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Location = New System.Drawing.Point(3, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Connection Status:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.Label18, resources.GetString("Label18.ToolTip"))
        '
        'LabelConnectionStatus
        '
        Me.LabelConnectionStatus.AutoSize = True
        Me.LabelConnectionStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelConnectionStatus.Location = New System.Drawing.Point(3, 13)
        Me.LabelConnectionStatus.Name = "LabelConnectionStatus"
        Me.LabelConnectionStatus.Size = New System.Drawing.Size(80, 14)
        Me.LabelConnectionStatus.TabIndex = 1
        Me.LabelConnectionStatus.Text = "No Connection"
        Me.LabelConnectionStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.LabelConnectionStatus, resources.GetString("LabelConnectionStatus.ToolTip"))
        '
        'LabelNotification
        '
        Me.LabelNotification.AutoSize = True
        Me.LabelNotification.Location = New System.Drawing.Point(362, 0)
        Me.LabelNotification.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelNotification.Name = "LabelNotification"
        Me.LabelNotification.Size = New System.Drawing.Size(28, 13)
        Me.LabelNotification.TabIndex = 6
        Me.LabelNotification.Text = "Test"
        Me.LabelNotification.Visible = False
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 3
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 79.29293!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.70707!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 172.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.LabelStatusNumber, 2, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label37, 1, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label12, 0, 0)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(2, 396)
        Me.TableLayoutPanel16.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 1
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(535, 36)
        Me.TableLayoutPanel16.TabIndex = 11
        '
        'LabelStatusNumber
        '
        Me.LabelStatusNumber.AutoSize = True
        Me.LabelStatusNumber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelStatusNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStatusNumber.Location = New System.Drawing.Point(365, 0)
        Me.LabelStatusNumber.Name = "LabelStatusNumber"
        Me.LabelStatusNumber.Size = New System.Drawing.Size(167, 36)
        Me.LabelStatusNumber.TabIndex = 7
        Me.LabelStatusNumber.Tag = "ER"
        Me.LabelStatusNumber.Text = "0"
        Me.LabelStatusNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipInfo.SetToolTip(Me.LabelStatusNumber, "Error Codes:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The error code helps to diagnose commun" &
                "ication issues like a bad command being sent or motor stalls being returned.")
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(290, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(69, 36)
        Me.Label37.TabIndex = 6
        Me.Label37.Text = "Status #:"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(281, 36)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Status Indicators"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageDocs)
        Me.TabControl1.Controls.Add(Me.TabPageTerminal)
        Me.TabControl1.Controls.Add(Me.TabPageValves)
        Me.TabControl1.Controls.Add(Me.TabPageUpdate)
        Me.TabControl1.Controls.Add(Me.TabPageAdvanced)
        Me.TabControl1.Controls.Add(Me.TabPageZP018)
        Me.TabControl1.Controls.Add(Me.TabPageZP022)
        Me.TabControl1.Controls.Add(Me.TabPageZP025)
        Me.TabControl1.Controls.Add(Me.TabPageZP024)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(548, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(327, 587)
        Me.TabControl1.TabIndex = 1
        '
        'TabPageDocs
        '
        Me.TabPageDocs.AutoScroll = True
        Me.TabPageDocs.Controls.Add(Me.CheckBoxShowErrosToolTip)
        Me.TabPageDocs.Controls.Add(Me.Label20)
        Me.TabPageDocs.Controls.Add(Me.Label15)
        Me.TabPageDocs.Controls.Add(Me.ButtonPDF)
        Me.TabPageDocs.Controls.Add(Me.CheckBoxInfoBoxes)
        Me.TabPageDocs.Controls.Add(Me.PictureBox1)
        Me.TabPageDocs.Location = New System.Drawing.Point(4, 22)
        Me.TabPageDocs.Name = "TabPageDocs"
        Me.TabPageDocs.Size = New System.Drawing.Size(319, 561)
        Me.TabPageDocs.TabIndex = 2
        Me.TabPageDocs.Text = "Documentation"
        Me.TabPageDocs.UseVisualStyleBackColor = True
        '
        'CheckBoxShowErrosToolTip
        '
        Me.CheckBoxShowErrosToolTip.AutoSize = True
        Me.CheckBoxShowErrosToolTip.Location = New System.Drawing.Point(23, 113)
        Me.CheckBoxShowErrosToolTip.Name = "CheckBoxShowErrosToolTip"
        Me.CheckBoxShowErrosToolTip.Size = New System.Drawing.Size(163, 17)
        Me.CheckBoxShowErrosToolTip.TabIndex = 10
        Me.CheckBoxShowErrosToolTip.Text = "Show Error and Warning Info"
        Me.ToolTipInfo.SetToolTip(Me.CheckBoxShowErrosToolTip, "With show information boxes enabled; hover over any item to get more information o" &
        "n the item.")
        Me.CheckBoxShowErrosToolTip.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(20, 135)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(213, 26)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "(When checked hover over any item to get " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "information/erros/warnings.)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(108, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(154, 20)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "PEM050 Interface"
        '
        'ButtonPDF
        '
        Me.ButtonPDF.Location = New System.Drawing.Point(41, 49)
        Me.ButtonPDF.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonPDF.Name = "ButtonPDF"
        Me.ButtonPDF.Size = New System.Drawing.Size(241, 29)
        Me.ButtonPDF.TabIndex = 7
        Me.ButtonPDF.Text = "Show PDF Manual"
        Me.ButtonPDF.UseVisualStyleBackColor = True
        '
        'CheckBoxInfoBoxes
        '
        Me.CheckBoxInfoBoxes.AutoSize = True
        Me.CheckBoxInfoBoxes.Location = New System.Drawing.Point(23, 90)
        Me.CheckBoxInfoBoxes.Name = "CheckBoxInfoBoxes"
        Me.CheckBoxInfoBoxes.Size = New System.Drawing.Size(149, 17)
        Me.CheckBoxInfoBoxes.TabIndex = 6
        Me.CheckBoxInfoBoxes.Text = "Show Information Bubbles"
        Me.ToolTipInfo.SetToolTip(Me.CheckBoxInfoBoxes, "With show information boxes enabled; hover over any item to get more information o" &
        "n the item.")
        Me.CheckBoxInfoBoxes.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(85, 168)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(146, 343)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TabPageTerminal
        '
        Me.TabPageTerminal.AutoScroll = True
        Me.TabPageTerminal.Controls.Add(Me.CheckBoxDemo)
        Me.TabPageTerminal.Controls.Add(Me.CheckBoxShowAllComErrors)
        Me.TabPageTerminal.Controls.Add(Me.Label36)
        Me.TabPageTerminal.Controls.Add(Me.CheckBoxPauseBackgroundCom)
        Me.TabPageTerminal.Controls.Add(Me.LabelTimeStamp)
        Me.TabPageTerminal.Controls.Add(Me.Label17)
        Me.TabPageTerminal.Controls.Add(Me.CheckBoxLogMode)
        Me.TabPageTerminal.Controls.Add(Me.Label19)
        Me.TabPageTerminal.Controls.Add(Me.LabelBufferCount)
        Me.TabPageTerminal.Controls.Add(Me.ButtonClearTerminal)
        Me.TabPageTerminal.Controls.Add(Me.CheckBoxBackgroundCommunications)
        Me.TabPageTerminal.Controls.Add(Me.RichTextBoxTerminalLog)
        Me.TabPageTerminal.Controls.Add(Me.ComboBoxTerminalInput2)
        Me.TabPageTerminal.Controls.Add(Me.ComboBoxTerminalInput1)
        Me.TabPageTerminal.Controls.Add(Me.ButtonTerminalSend2)
        Me.TabPageTerminal.Controls.Add(Me.ButtonTerminalSend1)
        Me.TabPageTerminal.Location = New System.Drawing.Point(4, 22)
        Me.TabPageTerminal.Name = "TabPageTerminal"
        Me.TabPageTerminal.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageTerminal.Size = New System.Drawing.Size(319, 561)
        Me.TabPageTerminal.TabIndex = 0
        Me.TabPageTerminal.Text = "Terminal"
        Me.TabPageTerminal.UseVisualStyleBackColor = True
        '
        'CheckBoxDemo
        '
        Me.CheckBoxDemo.AutoSize = True
        Me.CheckBoxDemo.Location = New System.Drawing.Point(28, 536)
        Me.CheckBoxDemo.Name = "CheckBoxDemo"
        Me.CheckBoxDemo.Size = New System.Drawing.Size(291, 17)
        Me.CheckBoxDemo.TabIndex = 15
        Me.CheckBoxDemo.Text = "Demo: Send Dispense and Refill command every minute"
        Me.ToolTipInfo.SetToolTip(Me.CheckBoxDemo, "Sends a dispense and refill command every min. This is primarily used for validat" &
        "ion. ")
        Me.CheckBoxDemo.UseVisualStyleBackColor = True
        '
        'CheckBoxShowAllComErrors
        '
        Me.CheckBoxShowAllComErrors.AutoSize = True
        Me.CheckBoxShowAllComErrors.Checked = True
        Me.CheckBoxShowAllComErrors.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxShowAllComErrors.Location = New System.Drawing.Point(28, 513)
        Me.CheckBoxShowAllComErrors.Name = "CheckBoxShowAllComErrors"
        Me.CheckBoxShowAllComErrors.Size = New System.Drawing.Size(158, 17)
        Me.CheckBoxShowAllComErrors.TabIndex = 14
        Me.CheckBoxShowAllComErrors.Text = "Show Communication Errors"
        Me.ToolTipInfo.SetToolTip(Me.CheckBoxShowAllComErrors, "Prints out communicaiton errors.")
        Me.CheckBoxShowAllComErrors.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(21, 470)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(148, 13)
        Me.Label36.TabIndex = 13
        Me.Label36.Text = " Background Communications"
        '
        'CheckBoxPauseBackgroundCom
        '
        Me.CheckBoxPauseBackgroundCom.AutoSize = True
        Me.CheckBoxPauseBackgroundCom.Location = New System.Drawing.Point(254, 470)
        Me.CheckBoxPauseBackgroundCom.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxPauseBackgroundCom.Name = "CheckBoxPauseBackgroundCom"
        Me.CheckBoxPauseBackgroundCom.Size = New System.Drawing.Size(56, 17)
        Me.CheckBoxPauseBackgroundCom.TabIndex = 12
        Me.CheckBoxPauseBackgroundCom.Text = "Pause"
        Me.ToolTipInfo.SetToolTip(Me.CheckBoxPauseBackgroundCom, "Puts a hold on background communications.")
        Me.CheckBoxPauseBackgroundCom.UseVisualStyleBackColor = True
        '
        'LabelTimeStamp
        '
        Me.LabelTimeStamp.AutoSize = True
        Me.LabelTimeStamp.Location = New System.Drawing.Point(257, 450)
        Me.LabelTimeStamp.Name = "LabelTimeStamp"
        Me.LabelTimeStamp.Size = New System.Drawing.Size(31, 13)
        Me.LabelTimeStamp.TabIndex = 11
        Me.LabelTimeStamp.Text = "1:0:0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(190, 450)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(66, 13)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "Time Stamp:"
        '
        'CheckBoxLogMode
        '
        Me.CheckBoxLogMode.AutoSize = True
        Me.CheckBoxLogMode.Location = New System.Drawing.Point(28, 490)
        Me.CheckBoxLogMode.Name = "CheckBoxLogMode"
        Me.CheckBoxLogMode.Size = New System.Drawing.Size(104, 17)
        Me.CheckBoxLogMode.TabIndex = 10
        Me.CheckBoxLogMode.Text = "Show Log Mode"
        Me.ToolTipInfo.SetToolTip(Me.CheckBoxLogMode, "Converts all commands printouts into a log readout" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "which includes time stamps")
        Me.CheckBoxLogMode.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(24, 450)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(69, 13)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "Buffer Count:"
        '
        'LabelBufferCount
        '
        Me.LabelBufferCount.AutoSize = True
        Me.LabelBufferCount.Location = New System.Drawing.Point(100, 450)
        Me.LabelBufferCount.Name = "LabelBufferCount"
        Me.LabelBufferCount.Size = New System.Drawing.Size(13, 13)
        Me.LabelBufferCount.TabIndex = 8
        Me.LabelBufferCount.Text = "0"
        Me.ToolTipInfo.SetToolTip(Me.LabelBufferCount, resources.GetString("LabelBufferCount.ToolTip"))
        '
        'ButtonClearTerminal
        '
        Me.ButtonClearTerminal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClearTerminal.Location = New System.Drawing.Point(228, 496)
        Me.ButtonClearTerminal.Name = "ButtonClearTerminal"
        Me.ButtonClearTerminal.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClearTerminal.TabIndex = 7
        Me.ButtonClearTerminal.Text = "Clear"
        Me.ToolTipInfo.SetToolTip(Me.ButtonClearTerminal, "Clears the terminal output screen")
        Me.ButtonClearTerminal.UseVisualStyleBackColor = True
        '
        'CheckBoxBackgroundCommunications
        '
        Me.CheckBoxBackgroundCommunications.AutoSize = True
        Me.CheckBoxBackgroundCommunications.Location = New System.Drawing.Point(193, 470)
        Me.CheckBoxBackgroundCommunications.Name = "CheckBoxBackgroundCommunications"
        Me.CheckBoxBackgroundCommunications.Size = New System.Drawing.Size(53, 17)
        Me.CheckBoxBackgroundCommunications.TabIndex = 6
        Me.CheckBoxBackgroundCommunications.Text = "Show"
        Me.ToolTipInfo.SetToolTip(Me.CheckBoxBackgroundCommunications, "Lets the user see the background commands being sent" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and received. ")
        Me.CheckBoxBackgroundCommunications.UseVisualStyleBackColor = True
        '
        'RichTextBoxTerminalLog
        '
        Me.RichTextBoxTerminalLog.Location = New System.Drawing.Point(28, 91)
        Me.RichTextBoxTerminalLog.Name = "RichTextBoxTerminalLog"
        Me.RichTextBoxTerminalLog.Size = New System.Drawing.Size(275, 347)
        Me.RichTextBoxTerminalLog.TabIndex = 3
        Me.RichTextBoxTerminalLog.Text = ""
        '
        'ComboBoxTerminalInput2
        '
        Me.ComboBoxTerminalInput2.FormattingEnabled = True
        Me.ComboBoxTerminalInput2.Items.AddRange(New Object() {" "})
        Me.ComboBoxTerminalInput2.Location = New System.Drawing.Point(28, 52)
        Me.ComboBoxTerminalInput2.Name = "ComboBoxTerminalInput2"
        Me.ComboBoxTerminalInput2.Size = New System.Drawing.Size(186, 21)
        Me.ComboBoxTerminalInput2.TabIndex = 2
        Me.ToolTipInfo.SetToolTip(Me.ComboBoxTerminalInput2, "Terminal Entry" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter commands here to be sent to the pump. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use the" &
                " send button to transmit the command. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The response will be displayed in the response " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "scre" &
                "en below. ")
        '
        'ComboBoxTerminalInput1
        '
        Me.ComboBoxTerminalInput1.FormattingEnabled = True
        Me.ComboBoxTerminalInput1.Items.AddRange(New Object() {" "})
        Me.ComboBoxTerminalInput1.Location = New System.Drawing.Point(28, 21)
        Me.ComboBoxTerminalInput1.Name = "ComboBoxTerminalInput1"
        Me.ComboBoxTerminalInput1.Size = New System.Drawing.Size(186, 21)
        Me.ComboBoxTerminalInput1.TabIndex = 1
        Me.ToolTipInfo.SetToolTip(Me.ComboBoxTerminalInput1, "Terminal Entry" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter commands here to be sent to the pump. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use the" &
                " send button to transmit the command. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The response will be displayed in the response " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "scre" &
                "en below. ")
        '
        'ButtonTerminalSend2
        '
        Me.ButtonTerminalSend2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonTerminalSend2.Location = New System.Drawing.Point(228, 50)
        Me.ButtonTerminalSend2.Name = "ButtonTerminalSend2"
        Me.ButtonTerminalSend2.Size = New System.Drawing.Size(75, 23)
        Me.ButtonTerminalSend2.TabIndex = 0
        Me.ButtonTerminalSend2.Text = "Send"
        Me.ToolTipInfo.SetToolTip(Me.ButtonTerminalSend2, "Send to Pump" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This button will send the entered command to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the l" &
                "eft to the motor. ")
        Me.ButtonTerminalSend2.UseVisualStyleBackColor = True
        '
        'ButtonTerminalSend1
        '
        Me.ButtonTerminalSend1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
