Public Class eDrawingPopUp

    Dim eDLostFocusFlag As Boolean = True

    Private Sub Me_Leave(sender As Object, e As System.EventArgs) Handles Me.Leave
        Me.Close()
    End Sub

    Private Sub Me_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Tag = ""
    End Sub

    ''' <summary>
    ''' KeyPreview is set in the designer, so Escape reaches here even when a child control has
    ''' focus.
    ''' </summary>
    Private Sub Me_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        'Handle ESCAPE
        If e.KeyChar = Chr(Keys.Escape) Then
            Me.Close()
        End If
    End Sub

    Dim eDWindowsStateFlag As Boolean = True
    Dim eDLeft As Double
    Dim eDWidth As Double
    Dim eDTop As Double
    Dim eDHeight As Double

    Private Sub eDMaxB_Click(sender As System.Object, e As System.EventArgs) Handles eDMaxB.Click
        If eDWindowsStateFlag Then
            ' Save bounds before overwriting them; the restore branch reads these back.
            eDLeft = Left
            eDWidth = Width
            eDTop = Top
            eDHeight = Height
            ' Height shrinks by 150 while Top moves down 150, so the bottom edges match: a main
            ' window at Top 100, Height 800 gives Top 250, Height 650, bottom 900.
            Height = My.Forms.eDrawing.Height - 150
            Width = My.Forms.eDrawing.Width
            Left = My.Forms.eDrawing.Left
            Top = My.Forms.eDrawing.Top + 150
            eDWindowsStateFlag = False
        Else
            Height = eDHeight
            Width = eDWidth
            Left = eDLeft
            Top = eDTop
            ' StartPosition applies only on the next Show, not to this restore.
            StartPosition = FormStartPosition.CenterScreen
            eDWindowsStateFlag = True
        End If
    End Sub

    Private Sub eDCloseB_Click(sender As System.Object, e As System.EventArgs) Handles eDCloseB.Click
        Me.Close()
    End Sub

    Private Sub Me_Deactivate(sender As Object, e As System.EventArgs) Handles Me.Deactivate
        ' Reset on every deactivation; otherwise a False left over from an earlier check would
        ' keep the form open for good.
        eDLostFocusFlag = True
        eDCheckChildFocus(Me)

        'If no focus then it must have lost focus on this form to get deactivated, so close it
        If eDLostFocusFlag Then
            Me.Close()
        End If
    End Sub

    Private Sub eDCheckChildFocus(ByVal eDControl As Windows.Forms.Control)
        'Loop through each child control of the passed control
        For Each eDChildControl As Windows.Forms.Control In eDControl.Controls
            'Check if any control in this form has the user focus (could be any of the textboxes, buttons, grids or dropdowns)
            If eDChildControl.Focused Then
                'Focus is on at least one control inside this form, so no need to check for any more controls
                eDLostFocusFlag = False
                'Exit this function
                Exit Sub
            End If
        Next

        'Loop through each child control of the passed control to check their child controls too
        For Each eDChildControl As Windows.Forms.Control In eDControl.Controls
            'Check child controls of this child
            eDCheckChildFocus(eDChildControl)
        Next
    End Sub
End Class
