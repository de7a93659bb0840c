' Stand-in for Krypton Toolkit: KryptonInputBox, a small modal box with a prompt, a text field
' (named "Input") and OK / Cancel buttons; Show returns the text, or "" on Cancel.
Imports System.Drawing
Imports System.Windows.Forms

Namespace ComponentFactory.Krypton.Toolkit
    Public NotInheritable Class KryptonInputBox
        Public Shared Function Show(prompt As String, caption As String, defaultResponse As String) As String
            Using box As New Form With {.Text = caption, .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterScreen,
                                        .MinimizeBox = False, .MaximizeBox = False, .ShowInTaskbar = False, .ClientSize = New Size(360, 130)}
                Dim input As New TextBox With {.Name = "Input", .Text = defaultResponse, .Location = New Point(10, 62), .Width = 340}
                Dim ok As New Button With {.Name = "OK", .Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(194, 96)}
                Dim cancel As New Button With {.Name = "Cancel", .Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(275, 96)}
                box.Controls.AddRange({New Label With {.Name = "Prompt", .Text = prompt, .Location = New Point(10, 10), .Size = New Size(340, 48)}, input, ok, cancel})
                box.AcceptButton = ok
                box.CancelButton = cancel
                Return If(box.ShowDialog() = DialogResult.OK, input.Text, "")
            End Using
        End Function
    End Class
End Namespace
