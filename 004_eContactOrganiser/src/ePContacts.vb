' Declares the controls of a Telerik RadForm, mixing DevComponents DotNetBar, Krypton, Syncfusion
' and Telerik types, along with the form's own working fields. The constructor calls
' InitializeComponent before anything else uses these controls. Dispose releases the designer's
' component container and then hands over to the base form. Two check box columns sit beside two
' text columns, and two DataTables and a string builder last as long as the form.
Imports dalsaTra
Imports System.Data.SqlClient
Imports Telerik.WinControls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ePContacts
    Inherits Telerik.WinControls.UI.RadForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents DesignationT As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ePMakesFlyPanel As ComponentFactory.Krypton.Toolkit.KryptonSplitContainer
    Friend WithEvents ePBrandsFlyPanelCloseB As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ProductsT As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ePProductsFlyPanelSelectB As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ePBrandsFlyPanelSelectB As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ProductsTemp As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BrandsTemp As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ProductsDGV As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents BrandsDGV As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents SelectProducts As DataGridViewCheckBoxColumn
    Friend WithEvents Products As DataGridViewTextBoxColumn
    Friend WithEvents SelectBrands As DataGridViewCheckBoxColumn
    Friend WithEvents Brands As DataGridViewTextBoxColumn
    Friend WithEvents ePSearchL As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ePSearchT As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ItemContainer2 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ePNewB As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ePChangeB As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ePDeleteB As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer6 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ePSaveB As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ePCancelB As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer8 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer10 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer5 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ePCopyToExcelB As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ePBackUpRestoreB As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ePCopyToVCard As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer7 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer4 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents eCOPrintBB As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents eCOPrintPreviewBB As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ePShowFullDataGridB As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer9 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents eCOVisualStudio2012LightTheme As Telerik.WinControls.Themes.VisualStudio2012LightTheme
    Friend WithEvents ItemContainer11 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents eOImage As Syncfusion.Windows.Forms.Tools.ImageListAdv

    ''' <summary>
    ''' Defaults to 0 until assigned, so code that reads it before a record is chosen sees 0.
    ''' </summary>
    Dim ePRecordNo As Integer
    ''' <summary>
    ''' Built by a field initializer rather than by the designer, so it already exists when the
    ''' constructor body runs.
    ''' </summary>
    Dim ePCombobox As New DevComponents.DotNetBar.Controls.ComboBoxEx
    ''' <summary>
    ''' Both tables start empty with no columns, and each form instance has its own pair.
    ''' </summary>
    Dim ePProductsTable As New DataTable
    Dim ePBrandsTable As New DataTable
    Dim eDTblBorder As Integer = 2
    ''' <summary>
    ''' Starts as Nothing, and Dispose below does not close it, so code that opens it must close it
    ''' itself.
    ''' </summary>
    Dim eDStreamWriter As System.IO.StreamWriter
    ''' <summary>
    ''' One builder is reused for the form's lifetime, so text appended earlier stays unless it is
    ''' cleared first.
    ''' </summary>
    Dim eDObjStringBuilder As New System.Text.StringBuilder()

    ''' <summary>
    ''' The WithEvents control fields above stay Nothing until InitializeComponent assigns them, so
    ''' it must run before any other use.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form dispose itself even if releasing the components throws.
        Try
            ' disposing is False on the finalizer path, where managed objects must be left alone.
            ' components is Nothing when the designer created no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
