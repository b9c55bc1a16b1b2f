'The host's part: a window that embeds one PdfCGuiPanel screen and lets it follow the window's size.
Public Module Program
    Sub Main()
        Dim host As New Form()
        host.Text = "PdfCGuiPanel example"
        Dim screen As New PdfCGuiPanel.PdfCGuiPanel()
        screen.TopLevel = False
        screen.Dock = DockStyle.Fill
        host.ClientSize = screen.ClientSize
        host.Controls.Add(screen)
        screen.Show()
        Application.Run(host)
    End Sub
End Module
