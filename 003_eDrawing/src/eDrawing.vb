' Shows one eDrawingPad filling a nearly full-screen form, with print and export hidden and the
' about dialog reachable from the top bar and the title-bar help button. If a command-line
' argument is given, it becomes the project name and is inserted into a new drawing.
Imports System.ComponentModel
Imports Syncfusion.Windows.Forms

Public Class eDrawing
    Inherits Telerik.WinControls.UI.RadForm

    Private eDDrawingPad As New eDrawingPad

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub eDrawing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        eDrawingGlobalsInitialisation()
        ' Layout stays suspended until Load ends so these changes apply together.
        Me.SuspendLayout()
        eDrawingDefaultProgramDir = My.Application.Info.DirectoryPath
        Me.Width = Screen.PrimaryScreen.Bounds.Width - 10
        Me.Height = Screen.PrimaryScreen.Bounds.Height - 10
        Me.StartPosition = FormStartPosition.Manual
        ' The form is 10 pixels smaller than the screen each way, so this leaves a 5-pixel margin;
        ' a 1920 by 1080 screen gives a 1910 by 1070 form at (5, 5).
        Me.Location = New Point((Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2, (Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2)
        eDDrawingPad.eDKmPrint.Visible = False
        eDDrawingPad.eDKmExport.Visible = False

        Me.Controls.Add(eDDrawingPad)
        eDDrawingPad.Dock = DockStyle.Fill
        eDDrawingPad.eDKBarTop.ButtonSpecs.Add(eDAboutB)

        ' Only the first argument is used; otherwise the pad opens with no drawing inserted.
        If My.Application.CommandLineArgs.Count > 0 Then
            eDrawingProjectName = My.Application.CommandLineArgs(0)
            Lcad.DrwNew(eDDrawingPad.eDBDraw, "", eDDrawingPad.eDBWind)
            Lcad.PropPutBool(eDDrawingPad.eDBDraw, 3005, 0)
            Lcad.DrwInsert(eDDrawingPad.eDBDraw, eDrawingProjectName, 0, eDDrawingPad.eDBWind)
        End If


        Me.FormElement.TitleBar.HelpButton.Visibility = Telerik.WinControls.ElementVisibility.Visible
        Me.FormElement.TitleBar.HelpButton.Alignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.FormElement.TitleBar.HelpButton.Image = Me.eOImage.Images(0)
        Me.ResumeLayout()
    End Sub
    Private Sub MyBase_HelpButtonClicked(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.HelpButtonClicked
        Dim eAboutDlg As New dalsaTra.dalsaTraAbout()
        eAboutDlg.ShowDialog(Me)
        Me.Enabled = True
    End Sub
    Private Sub eDAboutB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDAboutB.Click
        Dim eAboutDlg As New dalsaTra.dalsaTraAbout()
        eAboutDlg.ShowDialog()
    End Sub
    Private Sub eDrawing_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Detached first so the closing form no longer holds the disposed pad.
        Me.Controls.Remove(eDDrawingPad)
        eDDrawingPad.Dispose()
    End Sub
End Class
