Partial Class MainWindow
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDownRefillPort As NumericUpDown
    Friend WithEvents NumericUpDownRefillAmount As NumericUpDown
    Friend WithEvents NumericUpDownRefillSpeed As NumericUpDown
    Friend WithEvents NumericUpDownRefillHold As NumericUpDown
    Friend WithEvents NumericUpDownVentHold As NumericUpDown
    Friend WithEvents NumericUpDownVentSpeed As NumericUpDown
    Friend WithEvents NumericUpDownVentAmount As NumericUpDown
    Friend WithEvents NumericUpDownDispensePort As NumericUpDown
    Friend WithEvents NumericUpDownDispenseAmount As NumericUpDown
    Friend WithEvents NumericUpDownDispenseSpeed As NumericUpDown
    Friend WithEvents NumericUpDownDispenseHold As NumericUpDown
    Friend WithEvents NumericUpDownSuckBackPort As NumericUpDown
    Friend WithEvents NumericUpDownSuckBackAmount As NumericUpDown
    Friend WithEvents NumericUpDownSuckBackSpeed As NumericUpDown
    Friend WithEvents NumericUpDownSuckBackHold As NumericUpDown
    Friend WithEvents NumericUpDownEmptyPort As NumericUpDown
    Friend WithEvents NumericUpDownEmptySpeed As NumericUpDown
    Friend WithEvents NumericUpDownEmptyHold As NumericUpDown
    Friend WithEvents NumericUpDownZeroPort As NumericUpDown
    Friend WithEvents NumericUpDownZeroSpeed As NumericUpDown
    Friend WithEvents NumericUpDownZeroHold As NumericUpDown
    Friend WithEvents LabelMotorStall As Label
    Friend WithEvents LabelRefillRequired As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents ButtonClearErrors As Button
    Friend WithEvents ButtonStopActions As Button
    Friend WithEvents ButtonSave As Button
    Friend WithEvents Label12 As Label
    Friend WithEvents TableLayoutPanel7 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel8 As TableLayoutPanel
    Friend WithEvents Label16 As Label
    Friend WithEvents LabelAmountAvailable As Label
    Friend WithEvents TableLayoutPanel9 As TableLayoutPanel
    Friend WithEvents LabelRemainingText As Label
    Friend WithEvents LabelAmountRemaining As Label
    Friend WithEvents ProgressBarAmountAvailable As ProgressBar
    Friend WithEvents TableLayoutPanel10 As TableLayoutPanel
    Friend WithEvents LabelValveOpening As Label
End Class
