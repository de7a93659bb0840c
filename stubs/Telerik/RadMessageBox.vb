' Stand-in for Telerik UI for WinForms: RadMessageBox, with only its theme name and the form
' instance (Instance) that the project sets up.
Imports System.Windows.Forms

Namespace Telerik.WinControls
    Public NotInheritable Class RadMessageBox
        Private Shared _instance As Form
        Private Shared _themeName As String

        Public Shared Sub SetThemeName(themeName As String)
            _themeName = themeName
        End Sub

        Public Shared ReadOnly Property Instance As Form
            Get
                If _instance Is Nothing Then _instance = New Form
                Return _instance
            End Get
        End Property
    End Class
End Namespace
