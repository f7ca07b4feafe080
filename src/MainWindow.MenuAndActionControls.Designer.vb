Partial Class MainWindow
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents ConnectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EchoModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PartyModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaudRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents Echo0ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Echo1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Party1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Party0ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Echo2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents Echo3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SerialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EthernetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Baud4800ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Baud9600ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Baud19200ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Baud38400ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Baud115200ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChecksumModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckSum0ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Checksum1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConnectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisconnectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripComboBoxPortName As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents IPAddressToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBoxEthernetIPAddress As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBoxEthernetPort As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EthernetConfigruationToolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ButtonRefill As System.Windows.Forms.Button
    Friend WithEvents ButtonVent As System.Windows.Forms.Button
    Friend WithEvents ButtonDispense As System.Windows.Forms.Button
    Friend WithEvents ButtonSuckBack As System.Windows.Forms.Button
    Friend WithEvents ButtonEmpty As System.Windows.Forms.Button
    Friend WithEvents ButtonZero As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownVentPort As System.Windows.Forms.NumericUpDown
End Class
