' Stand-in for Krypton Toolkit: KryptonTaskDialog, a modal box showing its title, main
' instruction, content, check box and footer with the chosen common buttons (each named after
' its TaskDialogButtons value), returning the one clicked.
Imports System.Drawing
Imports System.Windows.Forms

Namespace ComponentFactory.Krypton.Toolkit
    Public Class KryptonTaskDialog
        Inherits System.ComponentModel.Component

        Public Property AllowDialogClose As Boolean
        ''' <summary>
        ''' RadioButtons, CommandButtons, Icon, FooterIcon and FooterHyperlink are kept but never
        ''' shown by ShowDialog, while Krypton shows them as radio choices, command links, icons and
        ''' a footer link.
        ''' </summary>
        Public ReadOnly Property RadioButtons As New List(Of System.ComponentModel.Component)
        Public ReadOnly Property CommandButtons As New List(Of System.ComponentModel.Component)
        Public Property WindowTitle As String
        Public Property MainInstruction As String
        Public Property Content As String
        Public Property Icon As MessageBoxIcon
        Public Property CommonButtons As TaskDialogButtons
        Public Property CheckboxText As String
        Public Property CheckboxState As Boolean
        Public Property FooterText As String
        Public Property FooterHyperlink As String
        Public Property FooterIcon As MessageBoxIcon

        Public Function ShowDialog() As DialogResult
            Using box As New Form With {.Text = WindowTitle, .FormBorderStyle = FormBorderStyle.FixedDialog, .ControlBox = AllowDialogClose,
                                        .StartPosition = FormStartPosition.CenterScreen, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink,
                                        .MinimizeBox = False, .MaximizeBox = False, .ShowInTaskbar = False}
                Dim rows As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .AutoSize = True, .Padding = New Padding(10)}
                rows.Controls.Add(New Label With {.Name = "MainInstruction", .Text = MainInstruction, .AutoSize = True, .Font = New Font(box.Font.FontFamily, 11, FontStyle.Bold)})
                rows.Controls.Add(New Label With {.Name = "Content", .Text = Content, .AutoSize = True, .MaximumSize = New Size(480, 0)})
                Dim check As New CheckBox With {.Name = "Checkbox", .Text = CheckboxText, .Checked = CheckboxState, .AutoSize = True, .Visible = Not String.IsNullOrEmpty(CheckboxText)}
                rows.Controls.Add(check)
                Dim buttons As New FlowLayoutPanel With {.AutoSize = True}
                Dim chosen = If(CommonButtons = TaskDialogButtons.None, TaskDialogButtons.OK, CommonButtons)
                For Each pair In {(TaskDialogButtons.OK, DialogResult.OK), (TaskDialogButtons.Yes, DialogResult.Yes), (TaskDialogButtons.No, DialogResult.No),
                                  (TaskDialogButtons.Cancel, DialogResult.Cancel), (TaskDialogButtons.Retry, DialogResult.Retry), (TaskDialogButtons.Close, DialogResult.Cancel)}
                    If (chosen And pair.Item1) <> 0 Then buttons.Controls.Add(New Button With {.Name = pair.Item1.ToString(), .Text = pair.Item1.ToString(), .DialogResult = pair.Item2})
                Next
                rows.Controls.Add(buttons)
                rows.Controls.Add(New Label With {.Name = "Footer", .Text = FooterText, .AutoSize = True, .Visible = Not String.IsNullOrEmpty(FooterText)})
                box.Controls.Add(rows)
                Dim result = box.ShowDialog()
                CheckboxState = check.Checked
                Return result
            End Using
        End Function
    End Class
End Namespace
