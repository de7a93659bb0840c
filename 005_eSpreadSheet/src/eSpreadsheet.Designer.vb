<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eSpreadSheet
    Inherits Syncfusion.Windows.Forms.Tools.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim copyPaste1 As Syncfusion.Windows.Forms.Spreadsheet.SpreadsheetCopyPaste = New Syncfusion.Windows.Forms.Spreadsheet.SpreadsheetCopyPaste()
        Dim formulaRangeSelectionController2 As Syncfusion.Windows.Forms.Spreadsheet.FormulaRangeSelectionController = New Syncfusion.Windows.Forms.Spreadsheet.FormulaRangeSelectionController()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eSpreadSheet))
        Me.eSVisualStudio2012LightTheme = New Telerik.WinControls.Themes.VisualStudio2012LightTheme()
        Me.eSpreadsheetT = New Syncfusion.Windows.Forms.Spreadsheet.Spreadsheet()
        Me.eSpreadSheetRibbonT = New Syncfusion.Windows.Forms.Spreadsheet.SpreadsheetRibbon()
        Me.eOImage = New Syncfusion.Windows.Forms.Tools.ImageListAdv(Me.components)
        CType(Me.eSpreadSheetRibbonT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eSpreadSheetRibbonT.SuspendLayout()
        Me.SuspendLayout()
        '
        'eSpreadsheetT
        '
        Me.eSpreadsheetT.AllowCellContextMenu = True
        Me.eSpreadsheetT.AllowExtendRowColumnCount = True
        Me.eSpreadsheetT.AllowFiltering = False
        Me.eSpreadsheetT.AllowFormulaRangeSelection = True
        Me.eSpreadsheetT.AllowTabItemContextMenu = True
        Me.eSpreadsheetT.AllowZooming = True
        Me.eSpreadsheetT.BaseThemeName = ""
        copyPaste1.AllowPasteOptionPopup = True
        copyPaste1.DefaultPasteOption = Syncfusion.Windows.Forms.Spreadsheet.PasteOptions.None
        Me.eSpreadsheetT.CopyPaste = copyPaste1
        Me.eSpreadsheetT.DefaultColumnCount = 101
        Me.eSpreadsheetT.DefaultRowCount = 101
        Me.eSpreadsheetT.DisplayAlerts = True
        Me.eSpreadsheetT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eSpreadsheetT.FileName = "Book1"
        Me.eSpreadsheetT.FormulaBarVisibility = True
        formulaRangeSelectionController2.AllowMouseSelection = True
        formulaRangeSelectionController2.AllowSelectionOnEditing = True
        Me.eSpreadsheetT.FormulaRangeSelectionController = formulaRangeSelectionController2
        Me.eSpreadsheetT.IsCustomTabItemContextMenuEnabled = False
        Me.eSpreadsheetT.Location = New System.Drawing.Point(1, 152)
        Me.eSpreadsheetT.Name = "eSpreadsheetT"
        Me.eSpreadsheetT.SelectedTabIndex = 0
        Me.eSpreadsheetT.SelectedTabItem = Nothing
        Me.eSpreadsheetT.ShowBusyIndicator = True
        Me.eSpreadsheetT.Size = New System.Drawing.Size(927, 495)
        Me.eSpreadsheetT.TabIndex = 18
        Me.eSpreadsheetT.TabItemContextMenu = Nothing
        Me.eSpreadsheetT.Text = "eSpreadSheet By dalsaTra"
        Me.eSpreadsheetT.ThemeName = "Default"
        '
        'eSpreadSheetRibbonT
        '
        Me.eSpreadSheetRibbonT.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eSpreadSheetRibbonT.Dock = Syncfusion.Windows.Forms.Tools.DockStyleEx.Top
        Me.eSpreadSheetRibbonT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eSpreadSheetRibbonT.HideMenuButtonToolTip = True
        Me.eSpreadSheetRibbonT.LauncherStyle = Syncfusion.Windows.Forms.Tools.LauncherStyle.Metro
        Me.eSpreadSheetRibbonT.Location = New System.Drawing.Point(1, -1)
        Me.eSpreadSheetRibbonT.MenuButtonFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eSpreadSheetRibbonT.MenuButtonImage = CType(resources.GetObject("eSpreadSheetRibbonT.MenuButtonImage"), System.Drawing.Image)
        Me.eSpreadSheetRibbonT.MenuButtonText = "FILE"
        Me.eSpreadSheetRibbonT.MenuButtonWidth = 56
        Me.eSpreadSheetRibbonT.MenuColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.eSpreadSheetRibbonT.Name = "eSpreadSheetRibbonT"
        Me.eSpreadSheetRibbonT.Office2013ColorScheme = Syncfusion.Windows.Forms.Tools.Office2013ColorScheme.DarkGray
        Me.eSpreadSheetRibbonT.OfficeColorScheme = Syncfusion.Windows.Forms.Tools.ToolStripEx.ColorScheme.Silver
        '
        '
        '
        Me.eSpreadSheetRibbonT.OfficeMenu.Name = "OfficeMenu"
        Me.eSpreadSheetRibbonT.OfficeMenu.ShowItemToolTips = True
        Me.eSpreadSheetRibbonT.OfficeMenu.Size = New System.Drawing.Size(12, 65)
        Me.eSpreadSheetRibbonT.QuickPanelImage = CType(resources.GetObject("eSpreadSheetRibbonT.QuickPanelImage"), System.Drawing.Image)
        Me.eSpreadSheetRibbonT.QuickPanelImageLayout = System.Windows.Forms.PictureBoxSizeMode.Normal
        Me.eSpreadSheetRibbonT.RibbonHeaderImage = Syncfusion.Windows.Forms.Tools.RibbonHeaderImage.None
        Me.eSpreadSheetRibbonT.RibbonStyle = Syncfusion.Windows.Forms.Tools.RibbonStyle.Office2013
        Me.eSpreadSheetRibbonT.ShowQuickItemsDropDownButton = False
        Me.eSpreadSheetRibbonT.ShowRibbonDisplayOptionButton = True
        Me.eSpreadSheetRibbonT.Size = New System.Drawing.Size(927, 153)
        Me.eSpreadSheetRibbonT.Spreadsheet = Me.eSpreadsheetT
        Me.eSpreadSheetRibbonT.SystemText.QuickAccessDialogDropDownName = "Start menu"
        Me.eSpreadSheetRibbonT.SystemText.RenameDisplayLabelText = "&Display Name:"
        Me.eSpreadSheetRibbonT.TabIndex = 17
        Me.eSpreadSheetRibbonT.Text = "eSpreadSheet By dalsaTra"
        Me.eSpreadSheetRibbonT.ThemeName = "eSVisualStudio2012LightTheme"
        Me.eSpreadSheetRibbonT.TitleColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.eSpreadSheetRibbonT.TitleFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'eOImage
        '
        Me.eOImage.Images.AddRange(New System.Drawing.Image() {CType(resources.GetObject("eOImage.Images"), System.Drawing.Image)})
        '
        'eSpreadSheet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(929, 649)
        Me.Controls.Add(Me.eSpreadsheetT)
        Me.Controls.Add(Me.eSpreadSheetRibbonT)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton = True
        Me.HelpButtonImage = CType(resources.GetObject("$this.HelpButtonImage"), System.Drawing.Image)
        Me.HelpButtonToolTip = "About"
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "eSpreadSheet"
        Me.Padding = New System.Windows.Forms.Padding(1, 0, 1, 1)
        Me.Text = "eSpreadSheet By dalsaTra"
        CType(Me.eSpreadSheetRibbonT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eSpreadSheetRibbonT.ResumeLayout(False)
        Me.eSpreadSheetRibbonT.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents eSpreadsheetT As Syncfusion.Windows.Forms.Spreadsheet.Spreadsheet
    Friend WithEvents eSpreadSheetRibbonT As Syncfusion.Windows.Forms.Spreadsheet.SpreadsheetRibbon
    Private WithEvents eSVisualStudio2012LightTheme As Telerik.WinControls.Themes.VisualStudio2012LightTheme
    Friend WithEvents eOImage As Syncfusion.Windows.Forms.Tools.ImageListAdv
End Class
