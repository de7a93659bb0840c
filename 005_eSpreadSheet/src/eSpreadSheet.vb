' Sizes the form to nearly fill the primary screen, loads a file named on the command line, and
' shows an about dialog when the help button is clicked.
Imports System.ComponentModel

Public Class eSpreadSheet
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.Font = New Font("Tahoma", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
    End Sub

    Private Sub eSpreadSheet_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Specify your application Position and Dimension
        Me.Width = Screen.PrimaryScreen.Bounds.Width - 10
        Me.Height = Screen.PrimaryScreen.Bounds.Height - 10
        Me.StartPosition = FormStartPosition.Manual
        ' The form is 10 pixels smaller than the screen in each direction, so this centres it with
        ' a 5-pixel margin on every side.
        Me.Location = New Point((Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2, _
        (Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2)

        If My.Application.CommandLineArgs.Count > 0 Then
            ' Tag holds the opened path, or an empty string when none was given.
            Me.Tag = My.Application.CommandLineArgs(0)
            Me.Text = "eSpreadSheet By dalsaTra - " & System.IO.Path.GetFileNameWithoutExtension(Me.Tag)
            eSpreadsheetT.Open(Me.Tag)
        Else
            Me.Tag = ""
            Me.Text = "eSpreadSheet By dalsaTra"
        End If
        HelpButtonImage = eOImage.Images(0)
    End Sub
    '''''''' Helper Button
    Private Sub eSpreadSheet_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        Dim About As New dalsaTra.dalsaTraAbout
        About.ShowDialog(Me)
        ' Runs only after the modal dialog has closed.
        Me.Enabled = True
    End Sub

End Class
