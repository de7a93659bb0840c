' Stand-in for Krypton Toolkit: KryptonHeader, a bar that shows its heading and its ButtonSpecs
' as clickable buttons (Near specs from the near edge, Far specs from the far edge).
Imports System.Drawing
Imports System.Windows.Forms

Namespace ComponentFactory.Krypton.Toolkit
    Public Enum VisualOrientation
        Top
        Bottom
        Left
        Right
    End Enum

    Public Class HeaderValues
        Private ReadOnly _label As Label
        Private _description As String = ""

        Friend Sub New(label As Label)
            _label = label
        End Sub

        Public Property Heading As String
            Get
                Return _label.Text
            End Get
            Set(value As String)
                _label.Text = value
            End Set
        End Property

        ''' <summary>
        ''' Description is only stored and never shown, while Krypton's header draws it beside the
        ''' heading.
        ''' </summary>
        Public Property Description As String
            Get
                Return _description
            End Get
            Set(value As String)
                _description = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _label.Image
            End Get
            Set(value As Image)
                _label.Image = value
            End Set
        End Property
    End Class

    Public Class KryptonHeader
        Inherits Panel

        Private ReadOnly _heading As New Label With {.AutoSize = True, .ImageAlign = ContentAlignment.MiddleLeft, .TextAlign = ContentAlignment.MiddleLeft}
        Private ReadOnly _buttons As New Dictionary(Of ButtonSpec, Button)
        Private ReadOnly _toolTip As New ToolTip
        Private _orientation As VisualOrientation = VisualOrientation.Top

        Public ReadOnly Property Values As HeaderValues
        Public ReadOnly Property ButtonSpecs As ButtonSpecCollection(Of ButtonSpecAny)
        Public Property AllowButtonSpecToolTips As Boolean

        Public Sub New()
            Values = New HeaderValues(_heading)
            ButtonSpecs = New ButtonSpecCollection(Of ButtonSpecAny)(AddressOf ShowSpec)
            BackColor = Color.FromArgb(221, 231, 238)
            Size = New Size(200, 28)
            Controls.Add(_heading)
        End Sub

        ''' <summary>
        ''' Left and Right only change the axis that buttons are laid along; the heading is not
        ''' rotated, while Krypton turns the header text for vertical orientations.
        ''' </summary>
        Public Property Orientation As VisualOrientation
            Get
                Return _orientation
            End Get
            Set(value As VisualOrientation)
                _orientation = value
                PerformLayout()
            End Set
        End Property

        Private ReadOnly Property Horizontal As Boolean
            Get
                Return _orientation = VisualOrientation.Top OrElse _orientation = VisualOrientation.Bottom
            End Get
        End Property

        Friend Sub ShowSpec(spec As ButtonSpec)
            Dim b As New Button With {.FlatStyle = FlatStyle.Flat, .ImageAlign = ContentAlignment.MiddleLeft, .TextImageRelation = TextImageRelation.ImageBeforeText}
            b.FlatAppearance.BorderColor = Color.SteelBlue
            AddHandler b.Click, Sub() spec.PerformClick()
            AddHandler spec.Changed, Sub() UpdateButton(spec)
            _buttons(spec) = b
            Controls.Add(b)
            UpdateButton(spec)
        End Sub

        Private Sub UpdateButton(spec As ButtonSpec)
            Dim b = _buttons(spec)
            b.Image = spec.Image
            b.Text = spec.Text
            b.Visible = spec.Visible
            b.Enabled = spec.Enabled <> ButtonEnabled.False
            b.BackColor = If(spec.Checked = ButtonCheckState.Checked, Color.LightSkyBlue, BackColor)
            b.AccessibleName = If(spec.ToolTipBody <> "", spec.ToolTipBody, spec.Text)
            ' Only ToolTipBody reaches the tool tip; ToolTipTitle, ToolTipImage and ToolTipStyle
            ' are not shown, while Krypton's button spec tool tips show the title and image too.
            _toolTip.SetToolTip(b, If(AllowButtonSpecToolTips, spec.ToolTipBody, ""))
            PerformLayout()
        End Sub

        ''' <summary>The button showing a spec, or Nothing when this header doesn't show it.</summary>
        Public Function ButtonOf(spec As ButtonSpec) As Button
            Dim b As Button = Nothing
            _buttons.TryGetValue(spec, b)
            Return b
        End Function

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If _buttons Is Nothing Then Return
            Dim thick = If(Horizontal, ClientSize.Height, ClientSize.Width)
            Dim length = If(Horizontal, ClientSize.Width, ClientSize.Height)
            Dim nearPos = 2, farPos = length - 2
            _heading.Location = New Point(2, Math.Max(0, (ClientSize.Height - _heading.Height) \ 2))
            If Horizontal Then nearPos += If(_heading.Text <> "" OrElse _heading.Image IsNot Nothing, _heading.Width + 4, 0)
            Dim specs = _buttons.Keys.ToList()
            For Each spec In specs.Where(Function(s) s.Edge <> PaletteRelativeEdgeAlign.Far).Reverse()
                Dim size = ButtonLength(spec, thick)
                Place(_buttons(spec), nearPos, size, thick)
                If spec.Visible Then nearPos += size
            Next
            For Each spec In specs.Where(Function(s) s.Edge = PaletteRelativeEdgeAlign.Far)
                Dim size = ButtonLength(spec, thick)
                If spec.Visible Then farPos -= size
                Place(_buttons(spec), farPos, size, thick)
            Next
        End Sub

        Private Function ButtonLength(spec As ButtonSpec, thick As Integer) As Integer
            If Not Horizontal OrElse String.IsNullOrEmpty(spec.Text) Then Return thick - 2
            Return TextRenderer.MeasureText(spec.Text, Font).Width + If(spec.Image Is Nothing, 10, spec.Image.Width + 12)
        End Function

        Private Sub Place(b As Button, pos As Integer, size As Integer, thick As Integer)
            If Horizontal Then
                b.Bounds = New Rectangle(pos, 1, size, thick - 2)
            Else
                b.Bounds = New Rectangle(1, pos, thick - 2, size)
            End If
        End Sub
    End Class
End Namespace
