Imports System.Windows.Forms
Public Class dalsaTraAbout
    'Form Load
    Private Sub eWAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Focus
        EVTAVIOIcon.Focus()
    End Sub

    'Form Closing Event
    Private Sub eOAbout_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' However the form closes (Escape, the close button, Alt+F4), the owner is enabled again.
        If Me.Owner IsNot Nothing Then
            Me.Owner.Enabled = True
        End If
        Me.Dispose()
    End Sub

    ' Disabled Mainform when Form Activated
    Private Sub Form_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Activated
        ' Activated fires each time focus returns, so the owner is disabled again every time; with
        ' no owner nothing changes.
        If Me.Owner IsNot Nothing Then
            Me.Owner.Enabled = False
        End If
    End Sub

    'Form Keypress Event
    Private Sub eOAbout_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles MyBase.KeyPress
        ' Close the form when Escape key is pressed
        If e.KeyChar = ChrW(Keys.Escape) Then
            ' Re-enable the owner before Close.
            If Me.Owner IsNot Nothing Then
                Me.Owner.Enabled = True
            End If
            Me.Close()
        End If

    End Sub

End Class
