' Stand-in for Telerik UI for WinForms: RadForm, a plain Form that draws its own title bar
' (FormElement.TitleBar) as a strip at its top with the form's text and a help button.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Telerik.WinControls
    Public Enum ElementVisibility
        Visible
        Hidden
        Collapsed
    End Enum

    Public Class RootRadElement
        ''' <summary>
        ''' Only stored here; in Telerik it clips the control to the element's shape.
        ''' </summary>
        Public Property ApplyShapeToControl As Boolean
    End Class
End Namespace

Namespace Telerik.WinControls.Themes
    Public Class VisualStudio2012LightTheme
        Inherits System.ComponentModel.Component
    End Class
End Namespace

Namespace Telerik.WinControls.UI
    Public Class RadForm
        Inherits Form
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>
        ''' Only stored here; Telerik's RadForm restyles itself with the theme this names.
        ''' </summary>
        Public Property ThemeName As String
        Public ReadOnly Property RootElement As New RootRadElement
        Public ReadOnly Property FormElement As RadFormElement

        Public Sub New()
            FormElement = New RadFormElement(Me)
            Controls.Add(FormElement.TitleBar)
        End Sub

        ' The strip docks first, above the form's own docked controls, also those added later.
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If FormElement IsNot Nothing Then FormElement.TitleBar.SendToBack()
        End Sub

        ' The controls placed by position move below the strip.
        Protected Overrides Sub OnLoad(e As EventArgs)
            Dim bar As Control = FormElement.TitleBar
            For Each c As Control In Controls
                If c IsNot bar AndAlso c.Dock = DockStyle.None Then c.Top += bar.Height
            Next
            ClientSize = New Size(ClientSize.Width, ClientSize.Height + bar.Height)
            MyBase.OnLoad(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If FormElement IsNot Nothing Then FormElement.TitleBar.Caption.Text = Text
        End Sub

        Friend Sub RaiseHelpButtonClicked()
            OnHelpButtonClicked(New System.ComponentModel.CancelEventArgs())
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadFormElement
        Public ReadOnly Property TitleBar As RadFormTitleBar

        Friend Sub New(form As RadForm)
            TitleBar = New RadFormTitleBar(form)
        End Sub
    End Class

    Public Class RadFormTitleBar
        Inherits Panel

        Public ReadOnly Property Caption As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft}
        Public ReadOnly Property HelpButton As New RadHelpButton

        Friend Sub New(form As RadForm)
            Dock = DockStyle.Top
            Height = 24
            Controls.Add(Caption)
            Controls.Add(HelpButton)
            AddHandler HelpButton.Click, Sub() form.RaiseHelpButtonClicked()
        End Sub
    End Class

    Public Class RadHelpButton
        Inherits Button

        Public Sub New()
            Dock = DockStyle.Right
            Width = 24
            Visible = False
        End Sub

        Private _visibility As ElementVisibility = ElementVisibility.Collapsed

        Public Property Visibility As ElementVisibility
            Get
                Return _visibility
            End Get
            Set(value As ElementVisibility)
                _visibility = value
                ' Hidden and Collapsed both hide the button and free its space in the strip here,
                ' while in Telerik a Hidden element still keeps its space.
                Visible = (value = ElementVisibility.Visible)
            End Set
        End Property

        Public Property Alignment As ContentAlignment
            Get
                Return ImageAlign
            End Get
            Set(value As ContentAlignment)
                ImageAlign = value
            End Set
        End Property
    End Class
End Namespace
