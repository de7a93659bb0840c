' Stand-in for Syncfusion Essential Studio: RibbonForm, a plain Form that draws its own title strip
' (no window manager draws one under Xvfb) with the form's text and a help button raising HelpButtonClicked.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Syncfusion.Windows.Forms.Tools
    Public Class RibbonForm
        Inherits Form

        Private ReadOnly titleStrip As New Panel With {.Dock = DockStyle.Top, .Height = 24, .Name = "TitleStrip"}
        Private ReadOnly caption As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft}
        Private ReadOnly helpStripButton As New Button With {.Dock = DockStyle.Right, .Width = 24, .Name = "HelpStripButton"}
        Private ReadOnly tips As New ToolTip

        Public Sub New()
            titleStrip.Controls.Add(caption)
            titleStrip.Controls.Add(helpStripButton)
            Controls.Add(titleStrip)
            AddHandler helpStripButton.Click, Sub() OnHelpButtonClicked(New System.ComponentModel.CancelEventArgs())
        End Sub

        Public Property HelpButtonImage As Image
            Get
                Return helpStripButton.Image
            End Get
            Set(value As Image)
                helpStripButton.Image = value
            End Set
        End Property

        Public Property HelpButtonToolTip As String
            Get
                Return tips.GetToolTip(helpStripButton)
            End Get
            Set(value As String)
                tips.SetToolTip(helpStripButton, value)
            End Set
        End Property

        ' The strip docks first, above the form's own docked controls; the help button shows when HelpButton is set.
        Protected Overrides Sub OnLoad(e As EventArgs)
            titleStrip.SendToBack()
            helpStripButton.Visible = HelpButton
            MyBase.OnLoad(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            caption.Text = Text
        End Sub
    End Class
End Namespace
