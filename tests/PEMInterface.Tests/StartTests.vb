Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

Public Class StartTests
    <Fact>
    Public Sub ProgramOpensMainWindowWithDefaults()
        Ui.Run(Sub()
                   Dim app = PEM_Interface.My.MyProject.Application
                   Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
                   ' OnCreateMainForm and MainForm are protected on WindowsFormsApplicationBase,
                   ' so reflection with NonPublic lets the test build the main form as at start-up
                   ' without calling Application.Run.
                   GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
                   Dim form = TryCast(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app), PEM_Interface.MainWindow)
                   Assert.NotNull(form)
                   form.Show()
                   Assert.Equal("PEM Interface:  Version 2.8.0", form.Text)
                   Assert.Equal("Connection: Serial", form.ConnectionToolStripMenuItem.Text)
                   Assert.Equal("Baud: 9600", form.BaudRateToolStripMenuItem.Text)
                   Assert.Equal("Echo Mode: 0", form.EchoModeToolStripMenuItem.Text)
                   Assert.Equal("Party Mode: 0", form.PartyModeToolStripMenuItem.Text)
                   Assert.Equal("Checksum Mode: 0", form.ChecksumModeToolStripMenuItem.Text)
                   form.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ChecksumIsTheNegatedLowByteWithBit7Set()
        Ui.Run(Sub()
                   Dim form As New PEM_Interface.MainWindow()
                   ' "PR P": 80+82+32+80 = 274 wraps to 18; 256-18 = 238.
                   Assert.Equal(238, Asc(form.checkSum("PR P")))
                   ' For an empty string the sum is 0, 256 - 0 = 256, whose low byte is 0, and
                   ' setting bit 7 gives 128.
                   Assert.Equal(128, Asc(form.checkSum("")))
               End Sub)
    End Sub
End Class
