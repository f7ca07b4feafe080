<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainWindow
    Inherits System.Windows.Forms.Form

    Private commandTransaction As sendResult            'Object to hold a command transaction

    'Ehternet client temporary objects
    ''' <summary>
    ''' TCP delivers a byte stream with no message boundaries. One read may hold part of a reply or
    ''' several replies, so text gathered here has to be split on the reply terminator rather than
    ''' taken as one answer per read.
    ''' </summary>
    Private ReceivedData As String                              'Ethernet Received data

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label51 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents TabPageZP024 As TabPage
    Friend WithEvents Label71 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents NumericUpDownAD As NumericUpDown
    Friend WithEvents Label73 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents ButtonFirmwareNotes As Button
    Friend WithEvents LabelFirmware As Label
    Friend WithEvents LabelFirmwareVersion As Label
    Friend WithEvents ButtonPause As Button
    Friend WithEvents ButtonResume As Button
End Class
