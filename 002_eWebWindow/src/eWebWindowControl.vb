Namespace eWebBrowser
    ' One browser tab: the browser filling the control, a search box above it, and the browser's context
    ' menu with "Open In New Window" for the address shown.
    Public Class eWebWindowControl
        Inherits UserControl

        Public WithEvents eWebWindow As New WebBrowser With {.Dock = DockStyle.Fill, .IsWebBrowserContextMenuEnabled = False}
        Public WithEvents eWGoogleSearch As New TextBox With {.Dock = DockStyle.Top}
        Public WithEvents eWOpenInNewWindowCM As New ToolStripMenuItem("Open In New Window")
        Private WithEvents eWBrowserCM As New ContextMenuStrip

        Public Sub New()
            eWBrowserCM.Items.Add(eWOpenInNewWindowCM)
            eWebWindow.ContextMenuStrip = eWBrowserCM
            Controls.Add(eWebWindow)
            Controls.Add(eWGoogleSearch)
        End Sub

        Private Sub eWBrowserCM_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles eWBrowserCM.Opening
            ' Without an address shown there is nothing to open.
            e.Cancel = eWebWindow.Url Is Nothing
            If Not e.Cancel Then eWOpenInNewWindowCM.Tag = eWebWindow.Url.ToString
        End Sub

        Private Sub eWGoogleSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles eWGoogleSearch.KeyDown
            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                eWebWindow.Navigate("https://www.google.com/search?q=" & Uri.EscapeDataString(eWGoogleSearch.Text))
            End If
        End Sub
    End Class
End Namespace
