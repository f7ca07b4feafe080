' Stand-in for the Ethernet adapter maker's configuration tool (ConfigTool107.exe), which the
' menu item "Ethernet Configruation Tool" starts. It only shows a plain window saying so.
Module ConfigTool107
    Sub Main()
        Dim window As New Form() With {.Text = "ConfigTool107 (stand-in)", .Width = 420, .Height = 140}
        window.Controls.Add(New Label() With {.Dock = DockStyle.Fill, .TextAlign = Drawing.ContentAlignment.MiddleCenter,
            .Text = "This window stands in for the Ethernet adapter's configuration tool."})
        Application.Run(window)
    End Sub
End Module
