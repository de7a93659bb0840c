''' <summary>
''' Shows the program's own modal message boxes and checks that input fields are filled. eOMsgBoxOk
''' and eOMsgBoxYesNo both pass their text to eOMsgBox, which builds a new fixed dialog each time:
''' the icon in a 32-pixel box spanning two rows (no picture for icon values other than the four
''' matched), the message in bold above the details, and one button per DialogResult passed, named
''' "eO" plus the result's name (eOOK, eOYes, eONo), which closes the box with that result. Buttons
''' go into a right-to-left flow in reverse, so (Yes, No) is added as No then Yes, reads Yes, No
''' from left to right, and the last control added, Yes, becomes the AcceptButton for Enter.
''' eOInputValidityCheck stops at the first field whose trimmed text is empty, warns with no
''' details, focuses that field and returns False; with no fields, or none empty, it returns True
''' and shows no box. The dialog is disposed once ShowDialog returns.
''' </summary>
Public Module dalsaTraGlobal
    'Message Box With Ok Button
    Public Sub eOMsgBoxOk(ByVal eOMessage As String, ByVal eOIcon As MessageBoxIcon, ByVal eODetails As String)
        eOMsgBox(eOMessage, eOIcon, eODetails, DialogResult.OK)
    End Sub

    'Message Box With Yes And No Buttons, Returns The Button Chosen
    Public Function eOMsgBoxYesNo(ByVal eOMessage As String, ByVal eOIcon As MessageBoxIcon, ByVal eODetails As String) As DialogResult
        Return eOMsgBox(eOMessage, eOIcon, eODetails, DialogResult.Yes, DialogResult.No)
    End Function

    'False, After The Message, When Any Given Field Is Empty
    Public Function eOInputValidityCheck(ByVal eOMessage As String, ByVal ParamArray eOFields() As Control) As Boolean
        For Each eOField As Control In eOFields
            If eOField.Text.Trim = "" Then
                eOMsgBoxOk(eOMessage, MessageBoxIcon.Warning, "")
                eOField.Focus()
                Return False
            End If
        Next
        Return True
    End Function

    Private Function eOMsgBox(ByVal eOMessage As String, ByVal eOIcon As MessageBoxIcon, ByVal eODetails As String, ByVal ParamArray eOButtons() As DialogResult) As DialogResult
        Using eOBox As New Form With {.Text = "dalsaTra", .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterScreen,
                                      .MinimizeBox = False, .MaximizeBox = False, .ShowInTaskbar = False, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .Padding = New Padding(10)}
            Dim eOPanel As New TableLayoutPanel With {.ColumnCount = 2, .AutoSize = True, .Dock = DockStyle.Fill}
            Dim eOIconBox As New PictureBox With {.Name = "eOIcon", .Size = New Drawing.Size(32, 32), .SizeMode = PictureBoxSizeMode.StretchImage}
            Select Case eOIcon
                Case MessageBoxIcon.Information : eOIconBox.Image = Drawing.SystemIcons.Information.ToBitmap
                Case MessageBoxIcon.Warning : eOIconBox.Image = Drawing.SystemIcons.Warning.ToBitmap
                Case MessageBoxIcon.Error : eOIconBox.Image = Drawing.SystemIcons.Error.ToBitmap
                Case MessageBoxIcon.Question : eOIconBox.Image = Drawing.SystemIcons.Question.ToBitmap
            End Select
            eOPanel.Controls.Add(eOIconBox, 0, 0)
            eOPanel.SetRowSpan(eOIconBox, 2)
            eOPanel.Controls.Add(New Label With {.Name = "eOMessage", .Text = eOMessage, .AutoSize = True, .Font = New Drawing.Font(eOBox.Font, Drawing.FontStyle.Bold)}, 1, 0)
            eOPanel.Controls.Add(New Label With {.Name = "eODetails", .Text = eODetails, .AutoSize = True}, 1, 1)
            Dim eOButtonBar As New FlowLayoutPanel With {.AutoSize = True, .FlowDirection = FlowDirection.RightToLeft, .WrapContents = False, .Dock = DockStyle.Fill}
            For Each eOResult As DialogResult In eOButtons.Reverse()
                eOButtonBar.Controls.Add(New Button With {.Name = "eO" & eOResult.ToString, .Text = eOResult.ToString, .DialogResult = eOResult})
            Next
            eOPanel.Controls.Add(eOButtonBar, 1, 2)
            eOBox.Controls.Add(eOPanel)
            eOBox.AcceptButton = CType(eOButtonBar.Controls(eOButtonBar.Controls.Count - 1), Button)
            Return eOBox.ShowDialog()
        End Using
    End Function
End Module
