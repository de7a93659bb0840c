Partial Class ePContacts
    Inherits Telerik.WinControls.UI.RadForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ePContacts))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ePSplitContainer = New DevComponents.DotNetBar.Controls.CollapsibleSplitContainer()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ePProductsFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.ePProductsFlyPanelSelectB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.ePProductsFlyPanelCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ProductsDGV = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.SelectProducts = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Products = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductsTemp = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ePDataGrid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.ePSearchBar = New DevComponents.DotNetBar.Bar()
        Me.DummyLabel = New DevComponents.DotNetBar.LabelItem()
        Me.ePSearchL = New DevComponents.DotNetBar.ButtonItem()
        Me.ePSearchT = New DevComponents.DotNetBar.TextBoxItem()
        Me.ItemContainer3 = New DevComponents.DotNetBar.ItemContainer()
        Me.ePShowFullDataGridB = New DevComponents.DotNetBar.ButtonItem()
        Me.ePNoteG = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.NoteT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ePVisitingCardG = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ePVisitingCardT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ePVisitingCardPB = New System.Windows.Forms.PictureBox()
        Me.ePPhotoG = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ePPhotoT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ePPhotoPB = New System.Windows.Forms.PictureBox()
        Me.ePInfoBar = New DevComponents.DotNetBar.Bar()
        Me.DummyB = New DevComponents.DotNetBar.ButtonItem()
        Me.ItemContainer2 = New DevComponents.DotNetBar.ItemContainer()
        Me.ePNewB = New DevComponents.DotNetBar.ButtonItem()
        Me.ePChangeB = New DevComponents.DotNetBar.ButtonItem()
        Me.ePDeleteB = New DevComponents.DotNetBar.ButtonItem()
        Me.ItemContainer10 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer4 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer8 = New DevComponents.DotNetBar.ItemContainer()
        Me.ePCopyToExcelB = New DevComponents.DotNetBar.ButtonItem()
        Me.ePBackUpRestoreB = New DevComponents.DotNetBar.ButtonItem()
        Me.ePCopyToVCard = New DevComponents.DotNetBar.ButtonItem()
        Me.ItemContainer11 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer9 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer6 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer7 = New DevComponents.DotNetBar.ItemContainer()
        Me.ePSaveB = New DevComponents.DotNetBar.ButtonItem()
        Me.ItemContainer5 = New DevComponents.DotNetBar.ItemContainer()
        Me.ePCancelB = New DevComponents.DotNetBar.ButtonItem()
        Me.ePDetailsG = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DesignationT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CreatedT = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.BrandsTT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BrandsT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ModifiedT = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ProductsTT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ProductsT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.GroupT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.Mobile2T = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Mobile1T = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.FaxT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Phone1T = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.Email2T = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.Email1T = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.WebsiteT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.AddressT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.NameT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ZipT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CountryT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CityT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.StateT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CompanyT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupTT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.CompanyTT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ZipTT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.CountryTT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.StateTT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.CityTT = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.IDT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eCOOpenDlg = New System.Windows.Forms.OpenFileDialog()
        Me.ItemContainer1 = New DevComponents.DotNetBar.ItemContainer()
        Me.eCOPrintBB = New DevComponents.DotNetBar.ButtonItem()
        Me.eCOPrintPreviewBB = New DevComponents.DotNetBar.ButtonItem()
        Me.eCOBalloonTip = New DevComponents.DotNetBar.BalloonTip()
        Me.eCOSaveDocument = New System.Windows.Forms.SaveFileDialog()
        Me.eCOPageSetupDlg = New System.Windows.Forms.PageSetupDialog()
        Me.eCOStyleManager = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.eCOProductsFlyOut = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.ePMakesFlyPanel = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.ePBrandsFlyPanelSelectB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.ePBrandsFlyPanelCloseB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.BrandsDGV = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.SelectBrands = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Brands = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BrandsTemp = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eCOBrandsFlyOut = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.eCOVisualStudio2012LightTheme = New Telerik.WinControls.Themes.VisualStudio2012LightTheme()
        Me.eOImage = New Syncfusion.Windows.Forms.Tools.ImageListAdv(Me.components)
        CType(Me.ePSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ePSplitContainer.Panel1.SuspendLayout()
        Me.ePSplitContainer.Panel2.SuspendLayout()
        Me.ePSplitContainer.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        CType(Me.ePProductsFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ePProductsFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ePProductsFlyPanel.Panel1.SuspendLayout()
        CType(Me.ePProductsFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ePProductsFlyPanel.Panel2.SuspendLayout()
        Me.ePProductsFlyPanel.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        CType(Me.ProductsDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ePDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ePSearchBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ePNoteG.SuspendLayout()
        Me.ePVisitingCardG.SuspendLayout()
        CType(Me.ePVisitingCardPB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ePPhotoG.SuspendLayout()
        CType(Me.ePPhotoPB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ePInfoBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ePDetailsG.SuspendLayout()
        CType(Me.CreatedT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel4.SuspendLayout()
        CType(Me.ModifiedT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel3.SuspendLayout()
        CType(Me.ePMakesFlyPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ePMakesFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ePMakesFlyPanel.Panel1.SuspendLayout()
        CType(Me.ePMakesFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ePMakesFlyPanel.Panel2.SuspendLayout()
        Me.ePMakesFlyPanel.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        CType(Me.BrandsDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'ePSplitContainer
        Me.ePSplitContainer.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ePSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ePSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.ePSplitContainer.Name = "ePSplitContainer"
        'ePSplitContainer.Panel1
        Me.ePSplitContainer.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ePSplitContainer.Panel1.Controls.Add(Me.GroupPanel1)
        Me.ePSplitContainer.Panel1.Controls.Add(Me.ePSearchBar)
        'ePSplitContainer.Panel2
        Me.ePSplitContainer.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ePSplitContainer.Panel2.Controls.Add(Me.ePNoteG)
        Me.ePSplitContainer.Panel2.Controls.Add(Me.ePVisitingCardG)
        Me.ePSplitContainer.Panel2.Controls.Add(Me.ePPhotoG)
        Me.ePSplitContainer.Panel2.Controls.Add(Me.ePInfoBar)
        Me.ePSplitContainer.Panel2.Controls.Add(Me.ePDetailsG)
        Me.ePSplitContainer.Size = New System.Drawing.Size(994, 626)
        Me.ePSplitContainer.SplitterDistance = 433
        Me.ePSplitContainer.SplitterWidth = 1
        Me.ePSplitContainer.TabIndex = 4
        'GroupPanel1
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.ePProductsFlyPanel)
        Me.GroupPanel1.Controls.Add(Me.ePDataGrid)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel1.Location = New System.Drawing.Point(10, 50)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(420, 570)
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.Style.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 59
        Me.GroupPanel1.Text = "Contact List"
        'ePProductsFlyPanel
        Me.ePProductsFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ePProductsFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.ePProductsFlyPanel.IsSplitterFixed = True
        Me.ePProductsFlyPanel.Location = New System.Drawing.Point(20, 10)
        Me.ePProductsFlyPanel.Name = "ePProductsFlyPanel"
        Me.ePProductsFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        'ePProductsFlyPanel.Panel1
        Me.ePProductsFlyPanel.Panel1.Controls.Add(Me.ePProductsFlyPanelSelectB)
        Me.ePProductsFlyPanel.Panel1.Controls.Add(Me.ePProductsFlyPanelCloseB)
        Me.ePProductsFlyPanel.Panel1.Controls.Add(Me.KryptonLabel1)
        Me.ePProductsFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.ePProductsFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        'ePProductsFlyPanel.Panel2
        Me.ePProductsFlyPanel.Panel2.Controls.Add(Me.GroupPanel2)
        Me.ePProductsFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.ePProductsFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.ePProductsFlyPanel.Size = New System.Drawing.Size(400, 400)
        Me.ePProductsFlyPanel.SplitterDistance = 25
        Me.ePProductsFlyPanel.SplitterWidth = 0
        Me.ePProductsFlyPanel.TabIndex = 10104
        Me.ePProductsFlyPanel.Visible = False
        'ePProductsFlyPanelSelectB
        Me.ePProductsFlyPanelSelectB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.ePProductsFlyPanelSelectB.Dock = System.Windows.Forms.DockStyle.Right
        Me.ePProductsFlyPanelSelectB.Location = New System.Drawing.Point(350, 0)
        Me.ePProductsFlyPanelSelectB.Name = "ePProductsFlyPanelSelectB"
        Me.ePProductsFlyPanelSelectB.Size = New System.Drawing.Size(25, 25)
        Me.ePProductsFlyPanelSelectB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.ePProductsFlyPanelSelectB.TabIndex = 10
        Me.ePProductsFlyPanelSelectB.Values.Image = CType(resources.GetObject("ePProductsFlyPanelSelectB.Values.Image"), System.Drawing.Image)
        Me.ePProductsFlyPanelSelectB.Values.Text = ""
        'ePProductsFlyPanelCloseB
        Me.ePProductsFlyPanelCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.ePProductsFlyPanelCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.ePProductsFlyPanelCloseB.Location = New System.Drawing.Point(375, 0)
        Me.ePProductsFlyPanelCloseB.Name = "ePProductsFlyPanelCloseB"
        Me.ePProductsFlyPanelCloseB.Size = New System.Drawing.Size(25, 25)
        Me.ePProductsFlyPanelCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.ePProductsFlyPanelCloseB.TabIndex = 9
        Me.ePProductsFlyPanelCloseB.Values.Image = CType(resources.GetObject("ePProductsFlyPanelCloseB.Values.Image"), System.Drawing.Image)
        Me.ePProductsFlyPanelCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.ePProductsFlyPanelCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.ePProductsFlyPanelCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.ePProductsFlyPanelCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("ePProductsFlyPanelCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.ePProductsFlyPanelCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("ePProductsFlyPanelCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.ePProductsFlyPanelCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("ePProductsFlyPanelCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.ePProductsFlyPanelCloseB.Values.Text = ""
        'KryptonLabel1
        Me.KryptonLabel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.KryptonLabel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(116, 25)
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 4
        Me.KryptonLabel1.Values.Image = CType(resources.GetObject("KryptonLabel1.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel1.Values.Text = "ePContacts"
        'GroupPanel2
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.ProductsDGV)
        Me.GroupPanel2.Controls.Add(Me.ProductsTemp)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel2.Location = New System.Drawing.Point(0, 0)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(400, 375)
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 51
        Me.GroupPanel2.Text = "Products"
        'ProductsDGV
        Me.ProductsDGV.AllowUserToAddRows = False
        Me.ProductsDGV.AllowUserToDeleteRows = False
        Me.ProductsDGV.AllowUserToResizeColumns = False
        Me.ProductsDGV.AllowUserToResizeRows = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ProductsDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.ProductsDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProductsDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SelectProducts, Me.Products})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ProductsDGV.DefaultCellStyle = DataGridViewCellStyle8
        Me.ProductsDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProductsDGV.EnableHeadersVisualStyles = False
        Me.ProductsDGV.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.ProductsDGV.Location = New System.Drawing.Point(0, 21)
        Me.ProductsDGV.Name = "ProductsDGV"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ProductsDGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.ProductsDGV.RowHeadersVisible = False
        Me.ProductsDGV.Size = New System.Drawing.Size(398, 334)
        Me.ProductsDGV.TabIndex = 458
        'SelectProducts
        Me.SelectProducts.DataPropertyName = "Select"
        Me.SelectProducts.HeaderText = "Select"
        Me.SelectProducts.Name = "SelectProducts"
        Me.SelectProducts.Width = 50
        'Products
        Me.Products.DataPropertyName = "Products"
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Blue
        Me.Products.DefaultCellStyle = DataGridViewCellStyle10
        Me.Products.HeaderText = "Products"
        Me.Products.Name = "Products"
        Me.Products.ReadOnly = True
        Me.Products.Width = 300
        'ProductsTemp
        Me.ProductsTemp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ProductsTemp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ProductsTemp.BackColor = System.Drawing.Color.White
        Me.ProductsTemp.Border.Class = "TextBoxBorder"
        Me.ProductsTemp.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProductsTemp.ButtonCustom2.Image = CType(resources.GetObject("ProductsTemp.ButtonCustom2.Image"), System.Drawing.Image)
        Me.ProductsTemp.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ProductsTemp.Dock = System.Windows.Forms.DockStyle.Top
        Me.ProductsTemp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductsTemp.ForeColor = System.Drawing.Color.Blue
        Me.ProductsTemp.Location = New System.Drawing.Point(0, 0)
        Me.ProductsTemp.Name = "ProductsTemp"
        Me.ProductsTemp.PreventEnterBeep = True
        Me.ProductsTemp.Size = New System.Drawing.Size(398, 21)
        Me.ProductsTemp.TabIndex = 457
        Me.ProductsTemp.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'ePDataGrid
        Me.ePDataGrid.AllowUserToAddRows = False
        Me.ePDataGrid.AllowUserToDeleteRows = False
        Me.ePDataGrid.AllowUserToResizeColumns = False
        Me.ePDataGrid.AllowUserToResizeRows = False
        Me.ePDataGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.ePDataGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ePDataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.ePDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ePDataGrid.DefaultCellStyle = DataGridViewCellStyle26
        Me.ePDataGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.ePDataGrid.EnableHeadersVisualStyles = False
        Me.ePDataGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.ePDataGrid.Location = New System.Drawing.Point(10, 0)
        Me.ePDataGrid.Name = "ePDataGrid"
        Me.ePDataGrid.ReadOnly = True
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ePDataGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.ePDataGrid.RowHeadersWidth = 40
        Me.ePDataGrid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.Color.Black
        Me.ePDataGrid.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.ePDataGrid.RowTemplate.ReadOnly = True
        Me.ePDataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ePDataGrid.Size = New System.Drawing.Size(400, 540)
        Me.ePDataGrid.TabIndex = 1
        'ePSearchBar
        Me.ePSearchBar.AccessibleDescription = "DotNetBar Bar (ePSearchBar)"
        Me.ePSearchBar.AccessibleName = "DotNetBar Bar"
        Me.ePSearchBar.AccessibleRole = System.Windows.Forms.AccessibleRole.MenuBar
        Me.ePSearchBar.AntiAlias = True
        Me.ePSearchBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ePSearchBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.ePSearchBar.DockTabAlignment = DevComponents.DotNetBar.eTabStripAlignment.Top
        Me.ePSearchBar.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ePSearchBar.ImageSize = DevComponents.DotNetBar.eBarImageSize.Large
        Me.ePSearchBar.IsMaximized = False
        Me.ePSearchBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.DummyLabel, Me.ePSearchL, Me.ePSearchT, Me.ItemContainer3})
        Me.ePSearchBar.Location = New System.Drawing.Point(0, 0)
        Me.ePSearchBar.MenuBar = True
        Me.ePSearchBar.Name = "ePSearchBar"
        Me.ePSearchBar.RoundCorners = False
        Me.ePSearchBar.SingleLineColor = System.Drawing.Color.Transparent
        Me.ePSearchBar.Size = New System.Drawing.Size(433, 40)
        Me.ePSearchBar.Stretch = True
        Me.ePSearchBar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ePSearchBar.TabIndex = 0
        Me.ePSearchBar.TabStop = False
        Me.ePSearchBar.Text = "Bar2"
        'DummyLabel
        Me.DummyLabel.BackColor = System.Drawing.Color.Transparent
        Me.DummyLabel.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.DummyLabel.Name = "DummyLabel"
        Me.DummyLabel.SingleLineColor = System.Drawing.Color.Transparent
        'ePSearchL
        Me.ePSearchL.Icon = CType(resources.GetObject("ePSearchL.Icon"), System.Drawing.Icon)
        Me.ePSearchL.Name = "ePSearchL"
        Me.ePSearchL.Text = "ButtonItem5"
        'ePSearchT
        Me.ePSearchT.Name = "ePSearchT"
        Me.ePSearchT.TextBoxWidth = 335
        Me.ePSearchT.WatermarkColor = System.Drawing.SystemColors.GrayText
        'ItemContainer3
        Me.ItemContainer3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer3.BeginGroup = True
        Me.ItemContainer3.Name = "ItemContainer3"
        Me.ItemContainer3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ePShowFullDataGridB})
        Me.ItemContainer3.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer3.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ePShowFullDataGridB
        Me.ePShowFullDataGridB.Icon = CType(resources.GetObject("ePShowFullDataGridB.Icon"), System.Drawing.Icon)
        Me.ePShowFullDataGridB.Name = "ePShowFullDataGridB"
        Me.ePShowFullDataGridB.Text = "ButtonItem1"
        'ePNoteG
        Me.ePNoteG.CanvasColor = System.Drawing.SystemColors.Control
        Me.ePNoteG.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ePNoteG.Controls.Add(Me.NoteT)
        Me.ePNoteG.DisabledBackColor = System.Drawing.Color.Empty
        Me.ePNoteG.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ePNoteG.Location = New System.Drawing.Point(380, 490)
        Me.ePNoteG.Name = "ePNoteG"
        Me.ePNoteG.Size = New System.Drawing.Size(170, 130)
        Me.ePNoteG.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ePNoteG.Style.BackColorGradientAngle = 90
        Me.ePNoteG.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ePNoteG.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ePNoteG.Style.BorderBottomWidth = 1
        Me.ePNoteG.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ePNoteG.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ePNoteG.Style.BorderLeftWidth = 1
        Me.ePNoteG.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ePNoteG.Style.BorderRightWidth = 1
        Me.ePNoteG.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ePNoteG.Style.BorderTopWidth = 1
        Me.ePNoteG.Style.CornerDiameter = 4
        Me.ePNoteG.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ePNoteG.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ePNoteG.Style.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ePNoteG.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.ePNoteG.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ePNoteG.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ePNoteG.TabIndex = 56
        Me.ePNoteG.Text = "Note"
        'NoteT
        Me.NoteT.BackColor = System.Drawing.Color.Gainsboro
        Me.NoteT.Border.Class = "TextBoxBorder"
        Me.NoteT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NoteT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.NoteT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteT.ForeColor = System.Drawing.Color.Blue
        Me.NoteT.Location = New System.Drawing.Point(9, 10)
        Me.NoteT.Multiline = True
        Me.NoteT.Name = "NoteT"
        Me.NoteT.PreventEnterBeep = True
        Me.NoteT.ReadOnly = True
        Me.NoteT.Size = New System.Drawing.Size(151, 90)
        Me.NoteT.TabIndex = 33
        'ePVisitingCardG
        Me.ePVisitingCardG.CanvasColor = System.Drawing.SystemColors.Control
        Me.ePVisitingCardG.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ePVisitingCardG.Controls.Add(Me.ePVisitingCardT)
        Me.ePVisitingCardG.Controls.Add(Me.ePVisitingCardPB)
        Me.ePVisitingCardG.DisabledBackColor = System.Drawing.Color.Empty
        Me.ePVisitingCardG.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ePVisitingCardG.Location = New System.Drawing.Point(380, 270)
        Me.ePVisitingCardG.Name = "ePVisitingCardG"
        Me.ePVisitingCardG.Size = New System.Drawing.Size(170, 210)
        Me.ePVisitingCardG.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ePVisitingCardG.Style.BackColorGradientAngle = 90
        Me.ePVisitingCardG.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ePVisitingCardG.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ePVisitingCardG.Style.BorderBottomWidth = 1
        Me.ePVisitingCardG.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ePVisitingCardG.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ePVisitingCardG.Style.BorderLeftWidth = 1
        Me.ePVisitingCardG.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ePVisitingCardG.Style.BorderRightWidth = 1
        Me.ePVisitingCardG.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ePVisitingCardG.Style.BorderTopWidth = 1
        Me.ePVisitingCardG.Style.CornerDiameter = 4
        Me.ePVisitingCardG.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ePVisitingCardG.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ePVisitingCardG.Style.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ePVisitingCardG.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.ePVisitingCardG.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ePVisitingCardG.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ePVisitingCardG.TabIndex = 51
        Me.ePVisitingCardG.Text = "Visiting Card"
        'ePVisitingCardT
        Me.ePVisitingCardT.BackColor = System.Drawing.Color.Gainsboro
        Me.ePVisitingCardT.Border.Class = "TextBoxBorder"
        Me.ePVisitingCardT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ePVisitingCardT.ButtonCustom.Visible = True
        Me.ePVisitingCardT.ButtonCustom2.Image = CType(resources.GetObject("ePVisitingCardT.ButtonCustom2.Image"), System.Drawing.Image)
        Me.ePVisitingCardT.ButtonCustom2.Visible = True
        Me.ePVisitingCardT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ePVisitingCardT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ePVisitingCardT.ForeColor = System.Drawing.Color.Blue
        Me.ePVisitingCardT.Location = New System.Drawing.Point(10, 160)
        Me.ePVisitingCardT.Multiline = True
        Me.ePVisitingCardT.Name = "ePVisitingCardT"
        Me.ePVisitingCardT.PreventEnterBeep = True
        Me.ePVisitingCardT.ReadOnly = True
        Me.ePVisitingCardT.Size = New System.Drawing.Size(150, 23)
        Me.ePVisitingCardT.TabIndex = 455
        Me.ePVisitingCardT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'ePVisitingCardPB
        Me.ePVisitingCardPB.ErrorImage = Nothing
        Me.ePVisitingCardPB.Image = CType(resources.GetObject("ePVisitingCardPB.Image"), System.Drawing.Image)
        Me.ePVisitingCardPB.InitialImage = Nothing
        Me.ePVisitingCardPB.Location = New System.Drawing.Point(8, 2)
        Me.ePVisitingCardPB.Name = "ePVisitingCardPB"
        Me.ePVisitingCardPB.Size = New System.Drawing.Size(150, 150)
        Me.ePVisitingCardPB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ePVisitingCardPB.TabIndex = 38
        Me.ePVisitingCardPB.TabStop = False
        'ePPhotoG
        Me.ePPhotoG.CanvasColor = System.Drawing.SystemColors.Control
        Me.ePPhotoG.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ePPhotoG.Controls.Add(Me.ePPhotoT)
        Me.ePPhotoG.Controls.Add(Me.ePPhotoPB)
        Me.ePPhotoG.DisabledBackColor = System.Drawing.Color.Empty
        Me.ePPhotoG.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ePPhotoG.Location = New System.Drawing.Point(380, 50)
        Me.ePPhotoG.Name = "ePPhotoG"
        Me.ePPhotoG.Size = New System.Drawing.Size(170, 210)
        Me.ePPhotoG.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ePPhotoG.Style.BackColorGradientAngle = 90
        Me.ePPhotoG.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ePPhotoG.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ePPhotoG.Style.BorderBottomWidth = 1
        Me.ePPhotoG.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ePPhotoG.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ePPhotoG.Style.BorderLeftWidth = 1
        Me.ePPhotoG.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ePPhotoG.Style.BorderRightWidth = 1
        Me.ePPhotoG.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ePPhotoG.Style.BorderTopWidth = 1
        Me.ePPhotoG.Style.CornerDiameter = 4
        Me.ePPhotoG.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ePPhotoG.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ePPhotoG.Style.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ePPhotoG.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.ePPhotoG.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ePPhotoG.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ePPhotoG.TabIndex = 50
        Me.ePPhotoG.Text = "Photo"
        'ePPhotoT
        Me.ePPhotoT.BackColor = System.Drawing.Color.Gainsboro
        Me.ePPhotoT.Border.Class = "TextBoxBorder"
        Me.ePPhotoT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ePPhotoT.ButtonCustom.Visible = True
        Me.ePPhotoT.ButtonCustom2.Image = CType(resources.GetObject("ePPhotoT.ButtonCustom2.Image"), System.Drawing.Image)
        Me.ePPhotoT.ButtonCustom2.Visible = True
        Me.ePPhotoT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ePPhotoT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ePPhotoT.ForeColor = System.Drawing.Color.Blue
        Me.ePPhotoT.Location = New System.Drawing.Point(10, 160)
        Me.ePPhotoT.Multiline = True
        Me.ePPhotoT.Name = "ePPhotoT"
        Me.ePPhotoT.PreventEnterBeep = True
        Me.ePPhotoT.ReadOnly = True
        Me.ePPhotoT.Size = New System.Drawing.Size(150, 23)
        Me.ePPhotoT.TabIndex = 454
        Me.ePPhotoT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'ePPhotoPB
        Me.ePPhotoPB.ErrorImage = Nothing
        Me.ePPhotoPB.Image = CType(resources.GetObject("ePPhotoPB.Image"), System.Drawing.Image)
        Me.ePPhotoPB.InitialImage = Nothing
        Me.ePPhotoPB.Location = New System.Drawing.Point(8, 2)
        Me.ePPhotoPB.Name = "ePPhotoPB"
        Me.ePPhotoPB.Size = New System.Drawing.Size(150, 150)
        Me.ePPhotoPB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ePPhotoPB.TabIndex = 38
        Me.ePPhotoPB.TabStop = False
        'ePInfoBar
        Me.ePInfoBar.AccessibleDescription = ""
        Me.ePInfoBar.AccessibleRole = System.Windows.Forms.AccessibleRole.MenuBar
        Me.ePInfoBar.AntiAlias = True
        Me.ePInfoBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ePInfoBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.ePInfoBar.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ePInfoBar.ImageSize = DevComponents.DotNetBar.eBarImageSize.Large
        Me.ePInfoBar.IsMaximized = False
        Me.ePInfoBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.DummyB, Me.ItemContainer2, Me.ItemContainer10, Me.ItemContainer4, Me.ItemContainer8, Me.ItemContainer11, Me.ItemContainer9, Me.ItemContainer6, Me.ItemContainer7, Me.ItemContainer5})
        Me.ePInfoBar.ItemSpacing = 5
        Me.ePInfoBar.Location = New System.Drawing.Point(0, 0)
        Me.ePInfoBar.Name = "ePInfoBar"
        Me.ePInfoBar.Size = New System.Drawing.Size(560, 41)
        Me.ePInfoBar.Stretch = True
        Me.ePInfoBar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ePInfoBar.TabIndex = 39
        Me.ePInfoBar.TabStop = False
        Me.ePInfoBar.Text = "Bar3"
        'DummyB
        Me.DummyB.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.DummyB.Name = "DummyB"
        'ItemContainer2
        Me.ItemContainer2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer2.Name = "ItemContainer2"
        Me.ItemContainer2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ePNewB, Me.ePChangeB, Me.ePDeleteB})
        Me.ItemContainer2.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer2.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ePNewB
        Me.ePNewB.Icon = CType(resources.GetObject("ePNewB.Icon"), System.Drawing.Icon)
        Me.ePNewB.Name = "ePNewB"
        Me.ePNewB.Text = "ButtonItem2"
        'ePChangeB
        Me.ePChangeB.Icon = CType(resources.GetObject("ePChangeB.Icon"), System.Drawing.Icon)
        Me.ePChangeB.Name = "ePChangeB"
        Me.ePChangeB.Text = "ButtonItem3"
        'ePDeleteB
        Me.ePDeleteB.Icon = CType(resources.GetObject("ePDeleteB.Icon"), System.Drawing.Icon)
        Me.ePDeleteB.Name = "ePDeleteB"
        Me.ePDeleteB.Text = "ButtonItem4"
        'ItemContainer10
        Me.ItemContainer10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer10.FixedSize = New System.Drawing.Size(35, 35)
        Me.ItemContainer10.Name = "ItemContainer10"
        Me.ItemContainer10.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer10.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ItemContainer4
        Me.ItemContainer4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer4.FixedSize = New System.Drawing.Size(35, 35)
        Me.ItemContainer4.Name = "ItemContainer4"
        Me.ItemContainer4.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer4.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ItemContainer8
        Me.ItemContainer8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer8.Name = "ItemContainer8"
        Me.ItemContainer8.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ePCopyToExcelB, Me.ePBackUpRestoreB, Me.ePCopyToVCard})
        Me.ItemContainer8.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer8.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ePCopyToExcelB
        Me.ePCopyToExcelB.Icon = CType(resources.GetObject("ePCopyToExcelB.Icon"), System.Drawing.Icon)
        Me.ePCopyToExcelB.Name = "ePCopyToExcelB"
        Me.ePCopyToExcelB.Text = "ButtonItem1"
        'ePBackUpRestoreB
        Me.ePBackUpRestoreB.Icon = CType(resources.GetObject("ePBackUpRestoreB.Icon"), System.Drawing.Icon)
        Me.ePBackUpRestoreB.Name = "ePBackUpRestoreB"
        Me.ePBackUpRestoreB.Text = "ButtonItem8"
        'ePCopyToVCard
        Me.ePCopyToVCard.Icon = CType(resources.GetObject("ePCopyToVCard.Icon"), System.Drawing.Icon)
        Me.ePCopyToVCard.Name = "ePCopyToVCard"
        Me.ePCopyToVCard.Text = "ButtonItem10"
        'ItemContainer11
        Me.ItemContainer11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer11.FixedSize = New System.Drawing.Size(35, 35)
        Me.ItemContainer11.Name = "ItemContainer11"
        Me.ItemContainer11.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer11.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ItemContainer9
        Me.ItemContainer9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer9.FixedSize = New System.Drawing.Size(35, 35)
        Me.ItemContainer9.Name = "ItemContainer9"
        Me.ItemContainer9.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer9.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ItemContainer6
        Me.ItemContainer6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer6.Name = "ItemContainer6"
        Me.ItemContainer6.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer6.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ItemContainer7
        Me.ItemContainer7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer7.FixedSize = New System.Drawing.Size(35, 35)
        Me.ItemContainer7.Name = "ItemContainer7"
        Me.ItemContainer7.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ePSaveB})
        Me.ItemContainer7.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer7.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ePSaveB
        Me.ePSaveB.Icon = CType(resources.GetObject("ePSaveB.Icon"), System.Drawing.Icon)
        Me.ePSaveB.Name = "ePSaveB"
        Me.ePSaveB.Text = "ButtonItem6"
        'ItemContainer5
        Me.ItemContainer5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer5.FixedSize = New System.Drawing.Size(35, 35)
        Me.ItemContainer5.Name = "ItemContainer5"
        Me.ItemContainer5.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ePCancelB})
        Me.ItemContainer5.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer5.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ePCancelB
        Me.ePCancelB.Icon = CType(resources.GetObject("ePCancelB.Icon"), System.Drawing.Icon)
        Me.ePCancelB.Name = "ePCancelB"
        Me.ePCancelB.Text = "ButtonItem7"
        'ePDetailsG
        Me.ePDetailsG.CanvasColor = System.Drawing.SystemColors.Control
        Me.ePDetailsG.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ePDetailsG.Controls.Add(Me.DesignationT)
        Me.ePDetailsG.Controls.Add(Me.CreatedT)
        Me.ePDetailsG.Controls.Add(Me.GroupPanel4)
        Me.ePDetailsG.Controls.Add(Me.ModifiedT)
        Me.ePDetailsG.Controls.Add(Me.GroupPanel3)
        Me.ePDetailsG.Controls.Add(Me.LabelX17)
        Me.ePDetailsG.Controls.Add(Me.LabelX18)
        Me.ePDetailsG.Controls.Add(Me.GroupT)
        Me.ePDetailsG.Controls.Add(Me.LabelX23)
        Me.ePDetailsG.Controls.Add(Me.LabelX22)
        Me.ePDetailsG.Controls.Add(Me.LabelX21)
        Me.ePDetailsG.Controls.Add(Me.LabelX20)
        Me.ePDetailsG.Controls.Add(Me.Mobile2T)
        Me.ePDetailsG.Controls.Add(Me.Mobile1T)
        Me.ePDetailsG.Controls.Add(Me.FaxT)
        Me.ePDetailsG.Controls.Add(Me.Phone1T)
        Me.ePDetailsG.Controls.Add(Me.LabelX15)
        Me.ePDetailsG.Controls.Add(Me.LabelX16)
        Me.ePDetailsG.Controls.Add(Me.LabelX13)
        Me.ePDetailsG.Controls.Add(Me.LabelX12)
        Me.ePDetailsG.Controls.Add(Me.Email2T)
        Me.ePDetailsG.Controls.Add(Me.LabelX11)
        Me.ePDetailsG.Controls.Add(Me.Email1T)
        Me.ePDetailsG.Controls.Add(Me.LabelX10)
        Me.ePDetailsG.Controls.Add(Me.WebsiteT)
        Me.ePDetailsG.Controls.Add(Me.LabelX9)
        Me.ePDetailsG.Controls.Add(Me.LabelX8)
        Me.ePDetailsG.Controls.Add(Me.AddressT)
        Me.ePDetailsG.Controls.Add(Me.LabelX7)
        Me.ePDetailsG.Controls.Add(Me.LabelX6)
        Me.ePDetailsG.Controls.Add(Me.LabelX5)
        Me.ePDetailsG.Controls.Add(Me.LabelX4)
        Me.ePDetailsG.Controls.Add(Me.LabelX3)
        Me.ePDetailsG.Controls.Add(Me.NameT)
        Me.ePDetailsG.Controls.Add(Me.LabelX2)
        Me.ePDetailsG.Controls.Add(Me.LabelX1)
        Me.ePDetailsG.Controls.Add(Me.ZipT)
        Me.ePDetailsG.Controls.Add(Me.CountryT)
        Me.ePDetailsG.Controls.Add(Me.CityT)
        Me.ePDetailsG.Controls.Add(Me.StateT)
        Me.ePDetailsG.Controls.Add(Me.CompanyT)
        Me.ePDetailsG.Controls.Add(Me.GroupTT)
        Me.ePDetailsG.Controls.Add(Me.CompanyTT)
        Me.ePDetailsG.Controls.Add(Me.ZipTT)
        Me.ePDetailsG.Controls.Add(Me.CountryTT)
        Me.ePDetailsG.Controls.Add(Me.StateTT)
        Me.ePDetailsG.Controls.Add(Me.CityTT)
        Me.ePDetailsG.Controls.Add(Me.IDT)
        Me.ePDetailsG.DisabledBackColor = System.Drawing.Color.Empty
        Me.ePDetailsG.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ePDetailsG.Location = New System.Drawing.Point(10, 50)
        Me.ePDetailsG.Name = "ePDetailsG"
        Me.ePDetailsG.Size = New System.Drawing.Size(360, 570)
        Me.ePDetailsG.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ePDetailsG.Style.BackColorGradientAngle = 90
        Me.ePDetailsG.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ePDetailsG.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ePDetailsG.Style.BorderBottomWidth = 1
        Me.ePDetailsG.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ePDetailsG.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ePDetailsG.Style.BorderLeftWidth = 1
        Me.ePDetailsG.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ePDetailsG.Style.BorderRightWidth = 1
        Me.ePDetailsG.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ePDetailsG.Style.BorderTopWidth = 1
        Me.ePDetailsG.Style.CornerDiameter = 4
        Me.ePDetailsG.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ePDetailsG.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ePDetailsG.Style.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ePDetailsG.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.ePDetailsG.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ePDetailsG.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ePDetailsG.TabIndex = 0
        Me.ePDetailsG.Text = "Contact Details"
        'DesignationT
        Me.DesignationT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.DesignationT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DesignationT.BackColor = System.Drawing.Color.Gainsboro
        Me.DesignationT.Border.Class = "TextBoxBorder"
        Me.DesignationT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DesignationT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.DesignationT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignationT.ForeColor = System.Drawing.Color.Blue
        Me.DesignationT.Location = New System.Drawing.Point(240, 40)
        Me.DesignationT.Name = "DesignationT"
        Me.DesignationT.PreventEnterBeep = True
        Me.DesignationT.ReadOnly = True
        Me.DesignationT.Size = New System.Drawing.Size(110, 23)
        Me.DesignationT.TabIndex = 462
        'CreatedT
        Me.CreatedT.BackgroundStyle.BackColor = System.Drawing.Color.Gainsboro
        Me.CreatedT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CreatedT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CreatedT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.CreatedT.ButtonDropDown.Visible = True
        Me.CreatedT.DisabledBackColor = System.Drawing.Color.Gainsboro
        Me.CreatedT.DisabledForeColor = System.Drawing.Color.Black
        Me.CreatedT.Enabled = False
        Me.CreatedT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreatedT.IsPopupCalendarOpen = False
        Me.CreatedT.Location = New System.Drawing.Point(66, 520)
        Me.CreatedT.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CreatedT.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.CreatedT.MonthCalendar.ClearButtonVisible = True
        Me.CreatedT.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.CreatedT.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.CreatedT.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.CreatedT.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.CreatedT.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.CreatedT.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.CreatedT.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CreatedT.MonthCalendar.DisplayMonth = New Date(2016, 8, 1, 0, 0, 0, 0)
        Me.CreatedT.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.CreatedT.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.CreatedT.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.CreatedT.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.CreatedT.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CreatedT.MonthCalendar.TodayButtonVisible = True
        Me.CreatedT.Name = "CreatedT"
        Me.CreatedT.Size = New System.Drawing.Size(110, 23)
        Me.CreatedT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CreatedT.TabIndex = 59
        'GroupPanel4
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.BrandsTT)
        Me.GroupPanel4.Controls.Add(Me.BrandsT)
        Me.GroupPanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel4.Location = New System.Drawing.Point(180, 360)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(170, 150)
        Me.GroupPanel4.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderLeftWidth = 1
        Me.GroupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderRightWidth = 1
        Me.GroupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderTopWidth = 1
        Me.GroupPanel4.Style.CornerDiameter = 4
        Me.GroupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel4.Style.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.TabIndex = 461
        Me.GroupPanel4.Text = "Brands"
        'BrandsTT
        Me.BrandsTT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.BrandsTT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BrandsTT.BackColor = System.Drawing.Color.White
        Me.BrandsTT.Border.Class = "TextBoxBorder"
        Me.BrandsTT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BrandsTT.ButtonCustom.Visible = True
        Me.BrandsTT.ButtonCustom2.Image = CType(resources.GetObject("BrandsTT.ButtonCustom2.Image"), System.Drawing.Image)
        Me.BrandsTT.ButtonCustom2.Visible = True
        Me.BrandsTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BrandsTT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrandsTT.ForeColor = System.Drawing.Color.Blue
        Me.BrandsTT.Location = New System.Drawing.Point(10, 10)
        Me.BrandsTT.Name = "BrandsTT"
        Me.BrandsTT.PreventEnterBeep = True
        Me.BrandsTT.Size = New System.Drawing.Size(151, 22)
        Me.BrandsTT.TabIndex = 458
        Me.BrandsTT.Visible = False
        Me.BrandsTT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'BrandsT
        Me.BrandsT.BackColor = System.Drawing.Color.Gainsboro
        Me.BrandsT.Border.Class = "TextBoxBorder"
        Me.BrandsT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BrandsT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BrandsT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrandsT.ForeColor = System.Drawing.Color.Blue
        Me.BrandsT.Location = New System.Drawing.Point(10, 10)
        Me.BrandsT.Multiline = True
        Me.BrandsT.Name = "BrandsT"
        Me.BrandsT.PreventEnterBeep = True
        Me.BrandsT.ReadOnly = True
        Me.BrandsT.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BrandsT.Size = New System.Drawing.Size(150, 110)
        Me.BrandsT.TabIndex = 457
        'ModifiedT
        Me.ModifiedT.BackgroundStyle.BackColor = System.Drawing.Color.Gainsboro
        Me.ModifiedT.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ModifiedT.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ModifiedT.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.ModifiedT.ButtonDropDown.Visible = True
        Me.ModifiedT.DisabledBackColor = System.Drawing.Color.Gainsboro
        Me.ModifiedT.DisabledForeColor = System.Drawing.Color.Black
        Me.ModifiedT.Enabled = False
        Me.ModifiedT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModifiedT.IsPopupCalendarOpen = False
        Me.ModifiedT.Location = New System.Drawing.Point(240, 520)
        Me.ModifiedT.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ModifiedT.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.ModifiedT.MonthCalendar.ClearButtonVisible = True
        Me.ModifiedT.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.ModifiedT.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.ModifiedT.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.ModifiedT.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ModifiedT.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ModifiedT.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.ModifiedT.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ModifiedT.MonthCalendar.DisplayMonth = New Date(2016, 8, 1, 0, 0, 0, 0)
        Me.ModifiedT.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.ModifiedT.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ModifiedT.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.ModifiedT.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ModifiedT.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ModifiedT.MonthCalendar.TodayButtonVisible = True
        Me.ModifiedT.Name = "ModifiedT"
        Me.ModifiedT.Size = New System.Drawing.Size(110, 23)
        Me.ModifiedT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ModifiedT.TabIndex = 60
        'GroupPanel3
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.ProductsTT)
        Me.GroupPanel3.Controls.Add(Me.ProductsT)
        Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel3.Location = New System.Drawing.Point(10, 360)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(170, 150)
        Me.GroupPanel3.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderTopWidth = 1
        Me.GroupPanel3.Style.CornerDiameter = 4
        Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel3.Style.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 460
        Me.GroupPanel3.Text = "Products"
        'ProductsTT
        Me.ProductsTT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ProductsTT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ProductsTT.BackColor = System.Drawing.Color.White
        Me.ProductsTT.Border.Class = "TextBoxBorder"
        Me.ProductsTT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProductsTT.ButtonCustom.Visible = True
        Me.ProductsTT.ButtonCustom2.Image = CType(resources.GetObject("ProductsTT.ButtonCustom2.Image"), System.Drawing.Image)
        Me.ProductsTT.ButtonCustom2.Visible = True
        Me.ProductsTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ProductsTT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductsTT.ForeColor = System.Drawing.Color.Blue
        Me.ProductsTT.Location = New System.Drawing.Point(10, 10)
        Me.ProductsTT.Name = "ProductsTT"
        Me.ProductsTT.PreventEnterBeep = True
        Me.ProductsTT.Size = New System.Drawing.Size(150, 22)
        Me.ProductsTT.TabIndex = 456
        Me.ProductsTT.Visible = False
        Me.ProductsTT.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'ProductsT
        Me.ProductsT.BackColor = System.Drawing.Color.Gainsboro
        Me.ProductsT.Border.Class = "TextBoxBorder"
        Me.ProductsT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProductsT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ProductsT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductsT.ForeColor = System.Drawing.Color.Blue
        Me.ProductsT.Location = New System.Drawing.Point(10, 10)
        Me.ProductsT.Multiline = True
        Me.ProductsT.Name = "ProductsT"
        Me.ProductsT.PreventEnterBeep = True
        Me.ProductsT.ReadOnly = True
        Me.ProductsT.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ProductsT.Size = New System.Drawing.Size(150, 110)
        Me.ProductsT.TabIndex = 458
        'LabelX17
        Me.LabelX17.AutoSize = True
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX17.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX17.Location = New System.Drawing.Point(186, 519)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(51, 18)
        Me.LabelX17.TabIndex = 57
        Me.LabelX17.Text = "Modified"
        'LabelX18
        Me.LabelX18.AutoSize = True
        Me.LabelX18.BackColor = System.Drawing.Color.Transparent
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX18.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX18.Location = New System.Drawing.Point(6, 520)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(47, 18)
        Me.LabelX18.TabIndex = 55
        Me.LabelX18.Text = "Created"
        'GroupT
        Me.GroupT.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupT.Border.Class = "TextBoxBorder"
        Me.GroupT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.GroupT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupT.ForeColor = System.Drawing.Color.Blue
        Me.GroupT.Location = New System.Drawing.Point(70, 10)
        Me.GroupT.Name = "GroupT"
        Me.GroupT.PreventEnterBeep = True
        Me.GroupT.ReadOnly = True
        Me.GroupT.Size = New System.Drawing.Size(280, 23)
        Me.GroupT.TabIndex = 60
        Me.GroupT.Tag = "Group"
        Me.GroupT.WatermarkEnabled = False
        Me.GroupT.WatermarkText = "Name"
        'LabelX23
        Me.LabelX23.AutoSize = True
        Me.LabelX23.BackColor = System.Drawing.Color.Transparent
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX23.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX23.Location = New System.Drawing.Point(60, 130)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(10, 18)
        Me.LabelX23.TabIndex = 53
        Me.LabelX23.Text = "*"
        'LabelX22
        Me.LabelX22.AutoSize = True
        Me.LabelX22.BackColor = System.Drawing.Color.Transparent
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX22.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX22.Location = New System.Drawing.Point(60, 70)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(10, 18)
        Me.LabelX22.TabIndex = 52
        Me.LabelX22.Text = "*"
        'LabelX21
        Me.LabelX21.AutoSize = True
        Me.LabelX21.BackColor = System.Drawing.Color.Transparent
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX21.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX21.Location = New System.Drawing.Point(60, 40)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(10, 18)
        Me.LabelX21.TabIndex = 51
        Me.LabelX21.Text = "*"
        'LabelX20
        Me.LabelX20.AutoSize = True
        Me.LabelX20.BackColor = System.Drawing.Color.Transparent
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX20.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX20.Location = New System.Drawing.Point(60, 10)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(10, 18)
        Me.LabelX20.TabIndex = 50
        Me.LabelX20.Text = "*"
        'Mobile2T
        Me.Mobile2T.BackColor = System.Drawing.Color.Gainsboro
        Me.Mobile2T.Border.Class = "TextBoxBorder"
        Me.Mobile2T.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Mobile2T.ButtonCustom.Visible = True
        Me.Mobile2T.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.Mobile2T.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mobile2T.ForeColor = System.Drawing.Color.Blue
        Me.Mobile2T.Location = New System.Drawing.Point(240, 70)
        Me.Mobile2T.Name = "Mobile2T"
        Me.Mobile2T.PreventEnterBeep = True
        Me.Mobile2T.ReadOnly = True
        Me.Mobile2T.Size = New System.Drawing.Size(110, 23)
        Me.Mobile2T.TabIndex = 4
        Me.Mobile2T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Mobile1T
        Me.Mobile1T.BackColor = System.Drawing.Color.Gainsboro
        Me.Mobile1T.Border.Class = "TextBoxBorder"
        Me.Mobile1T.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Mobile1T.ButtonCustom.Visible = True
        Me.Mobile1T.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.Mobile1T.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mobile1T.ForeColor = System.Drawing.Color.Blue
        Me.Mobile1T.Location = New System.Drawing.Point(70, 70)
        Me.Mobile1T.Name = "Mobile1T"
        Me.Mobile1T.PreventEnterBeep = True
        Me.Mobile1T.ReadOnly = True
        Me.Mobile1T.Size = New System.Drawing.Size(110, 23)
        Me.Mobile1T.TabIndex = 3
        Me.Mobile1T.Tag = "Mobile"
        Me.Mobile1T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Mobile1T.WatermarkEnabled = False
        Me.Mobile1T.WatermarkText = "Mobile-1"
        'FaxT
        Me.FaxT.BackColor = System.Drawing.Color.Gainsboro
        Me.FaxT.Border.Class = "TextBoxBorder"
        Me.FaxT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FaxT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.FaxT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxT.ForeColor = System.Drawing.Color.Blue
        Me.FaxT.Location = New System.Drawing.Point(240, 100)
        Me.FaxT.Name = "FaxT"
        Me.FaxT.PreventEnterBeep = True
        Me.FaxT.ReadOnly = True
        Me.FaxT.Size = New System.Drawing.Size(110, 23)
        Me.FaxT.TabIndex = 16
        Me.FaxT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Phone1T
        Me.Phone1T.BackColor = System.Drawing.Color.Gainsboro
        Me.Phone1T.Border.Class = "TextBoxBorder"
        Me.Phone1T.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Phone1T.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.Phone1T.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phone1T.ForeColor = System.Drawing.Color.Blue
        Me.Phone1T.Location = New System.Drawing.Point(70, 100)
        Me.Phone1T.Name = "Phone1T"
        Me.Phone1T.PreventEnterBeep = True
        Me.Phone1T.ReadOnly = True
        Me.Phone1T.Size = New System.Drawing.Size(110, 23)
        Me.Phone1T.TabIndex = 5
        Me.Phone1T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'LabelX15
        Me.LabelX15.AutoSize = True
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX15.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX15.Location = New System.Drawing.Point(190, 70)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(51, 18)
        Me.LabelX15.TabIndex = 30
        Me.LabelX15.Text = "Mobile-2"
        'LabelX16
        Me.LabelX16.AutoSize = True
        Me.LabelX16.BackColor = System.Drawing.Color.Transparent
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX16.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX16.Location = New System.Drawing.Point(10, 70)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(51, 18)
        Me.LabelX16.TabIndex = 28
        Me.LabelX16.Text = "Mobile-1"
        'LabelX13
        Me.LabelX13.AutoSize = True
        Me.LabelX13.BackColor = System.Drawing.Color.Transparent
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX13.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX13.Location = New System.Drawing.Point(190, 100)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(23, 18)
        Me.LabelX13.TabIndex = 24
        Me.LabelX13.Text = "Fax"
        'LabelX12
        Me.LabelX12.AutoSize = True
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX12.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX12.Location = New System.Drawing.Point(10, 100)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(38, 18)
        Me.LabelX12.TabIndex = 22
        Me.LabelX12.Text = "Phone"
        'Email2T
        Me.Email2T.BackColor = System.Drawing.Color.Gainsboro
        Me.Email2T.Border.Class = "TextBoxBorder"
        Me.Email2T.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Email2T.ButtonCustom.Visible = True
        Me.Email2T.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.Email2T.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Email2T.ForeColor = System.Drawing.Color.Blue
        Me.Email2T.Location = New System.Drawing.Point(70, 160)
        Me.Email2T.Name = "Email2T"
        Me.Email2T.PreventEnterBeep = True
        Me.Email2T.ReadOnly = True
        Me.Email2T.Size = New System.Drawing.Size(280, 23)
        Me.Email2T.TabIndex = 8
        'LabelX11
        Me.LabelX11.AutoSize = True
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX11.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX11.Location = New System.Drawing.Point(10, 160)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(45, 18)
        Me.LabelX11.TabIndex = 20
        Me.LabelX11.Text = "Email-2"
        'Email1T
        Me.Email1T.BackColor = System.Drawing.Color.Gainsboro
        Me.Email1T.Border.Class = "TextBoxBorder"
        Me.Email1T.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Email1T.ButtonCustom.Visible = True
        Me.Email1T.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.Email1T.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Email1T.ForeColor = System.Drawing.Color.Blue
        Me.Email1T.Location = New System.Drawing.Point(70, 130)
        Me.Email1T.Name = "Email1T"
        Me.Email1T.PreventEnterBeep = True
        Me.Email1T.ReadOnly = True
        Me.Email1T.Size = New System.Drawing.Size(280, 23)
        Me.Email1T.TabIndex = 7
        Me.Email1T.Tag = "eMail"
        Me.Email1T.WatermarkEnabled = False
        Me.Email1T.WatermarkText = "Email-1"
        'LabelX10
        Me.LabelX10.AutoSize = True
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX10.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX10.Location = New System.Drawing.Point(10, 130)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(45, 18)
        Me.LabelX10.TabIndex = 18
        Me.LabelX10.Text = "Email-1"
        'WebsiteT
        Me.WebsiteT.BackColor = System.Drawing.Color.Gainsboro
        Me.WebsiteT.Border.Class = "TextBoxBorder"
        Me.WebsiteT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.WebsiteT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.WebsiteT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebsiteT.ForeColor = System.Drawing.Color.Blue
        Me.WebsiteT.Location = New System.Drawing.Point(70, 330)
        Me.WebsiteT.Name = "WebsiteT"
        Me.WebsiteT.PreventEnterBeep = True
        Me.WebsiteT.ReadOnly = True
        Me.WebsiteT.Size = New System.Drawing.Size(280, 23)
        Me.WebsiteT.TabIndex = 15
        'LabelX9
        Me.LabelX9.AutoSize = True
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX9.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX9.Location = New System.Drawing.Point(10, 330)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(48, 18)
        Me.LabelX9.TabIndex = 16
        Me.LabelX9.Text = "Website"
        'LabelX8
        Me.LabelX8.AutoSize = True
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX8.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX8.Location = New System.Drawing.Point(10, 220)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(48, 18)
        Me.LabelX8.TabIndex = 15
        Me.LabelX8.Text = "Address"
        'AddressT
        Me.AddressT.BackColor = System.Drawing.Color.Gainsboro
        Me.AddressT.Border.Class = "TextBoxBorder"
        Me.AddressT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AddressT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.AddressT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressT.ForeColor = System.Drawing.Color.Blue
        Me.AddressT.Location = New System.Drawing.Point(70, 220)
        Me.AddressT.Multiline = True
        Me.AddressT.Name = "AddressT"
        Me.AddressT.PreventEnterBeep = True
        Me.AddressT.ReadOnly = True
        Me.AddressT.Size = New System.Drawing.Size(280, 40)
        Me.AddressT.TabIndex = 10
        'LabelX7
        Me.LabelX7.AutoSize = True
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX7.Location = New System.Drawing.Point(10, 300)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(20, 18)
        Me.LabelX7.TabIndex = 12
        Me.LabelX7.Text = "Zip"
        'LabelX6
        Me.LabelX6.AutoSize = True
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX6.Location = New System.Drawing.Point(190, 300)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(47, 18)
        Me.LabelX6.TabIndex = 11
        Me.LabelX6.Text = "Country"
        'LabelX5
        Me.LabelX5.AutoSize = True
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX5.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX5.Location = New System.Drawing.Point(190, 270)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(32, 18)
        Me.LabelX5.TabIndex = 8
        Me.LabelX5.Text = "State"
        'LabelX4
        Me.LabelX4.AutoSize = True
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX4.Location = New System.Drawing.Point(10, 270)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(24, 18)
        Me.LabelX4.TabIndex = 6
        Me.LabelX4.Text = "City"
        'LabelX3
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX3.Location = New System.Drawing.Point(10, 190)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(56, 18)
        Me.LabelX3.TabIndex = 4
        Me.LabelX3.Text = "Company"
        'NameT
        Me.NameT.BackColor = System.Drawing.Color.Gainsboro
        Me.NameT.Border.Class = "TextBoxBorder"
        Me.NameT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NameT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.NameT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameT.ForeColor = System.Drawing.Color.Blue
        Me.NameT.Location = New System.Drawing.Point(70, 40)
        Me.NameT.Name = "NameT"
        Me.NameT.PreventEnterBeep = True
        Me.NameT.ReadOnly = True
        Me.NameT.Size = New System.Drawing.Size(160, 23)
        Me.NameT.TabIndex = 2
        Me.NameT.Tag = "Name"
        Me.NameT.WatermarkEnabled = False
        Me.NameT.WatermarkText = "Name"
        'LabelX2
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX2.Location = New System.Drawing.Point(10, 40)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(36, 18)
        Me.LabelX2.TabIndex = 2
        Me.LabelX2.Text = "Name"
        'LabelX1
        Me.LabelX1.AutoSize = True
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.Maroon
        Me.LabelX1.Location = New System.Drawing.Point(10, 10)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(37, 18)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Group"
        'ZipT
        Me.ZipT.BackColor = System.Drawing.Color.Gainsboro
        Me.ZipT.Border.Class = "TextBoxBorder"
        Me.ZipT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ZipT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ZipT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipT.ForeColor = System.Drawing.Color.Blue
        Me.ZipT.Location = New System.Drawing.Point(70, 300)
        Me.ZipT.Name = "ZipT"
        Me.ZipT.PreventEnterBeep = True
        Me.ZipT.ReadOnly = True
        Me.ZipT.Size = New System.Drawing.Size(110, 23)
        Me.ZipT.TabIndex = 44
        Me.ZipT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'CountryT
        Me.CountryT.BackColor = System.Drawing.Color.Gainsboro
        Me.CountryT.Border.Class = "TextBoxBorder"
        Me.CountryT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CountryT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CountryT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountryT.ForeColor = System.Drawing.Color.Blue
        Me.CountryT.Location = New System.Drawing.Point(240, 300)
        Me.CountryT.Name = "CountryT"
        Me.CountryT.PreventEnterBeep = True
        Me.CountryT.ReadOnly = True
        Me.CountryT.Size = New System.Drawing.Size(110, 23)
        Me.CountryT.TabIndex = 10
        'CityT
        Me.CityT.BackColor = System.Drawing.Color.Gainsboro
        Me.CityT.Border.Class = "TextBoxBorder"
        Me.CityT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CityT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CityT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityT.ForeColor = System.Drawing.Color.Blue
        Me.CityT.Location = New System.Drawing.Point(70, 270)
        Me.CityT.Name = "CityT"
        Me.CityT.PreventEnterBeep = True
        Me.CityT.ReadOnly = True
        Me.CityT.Size = New System.Drawing.Size(110, 23)
        Me.CityT.TabIndex = 9
        'StateT
        Me.StateT.BackColor = System.Drawing.Color.Gainsboro
        Me.StateT.Border.Class = "TextBoxBorder"
        Me.StateT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StateT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.StateT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateT.ForeColor = System.Drawing.Color.Blue
        Me.StateT.Location = New System.Drawing.Point(240, 270)
        Me.StateT.Name = "StateT"
        Me.StateT.PreventEnterBeep = True
        Me.StateT.ReadOnly = True
        Me.StateT.Size = New System.Drawing.Size(110, 23)
        Me.StateT.TabIndex = 7
        'CompanyT
        Me.CompanyT.BackColor = System.Drawing.Color.Gainsboro
        Me.CompanyT.Border.Class = "TextBoxBorder"
        Me.CompanyT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CompanyT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CompanyT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyT.ForeColor = System.Drawing.Color.Blue
        Me.CompanyT.Location = New System.Drawing.Point(70, 190)
        Me.CompanyT.Name = "CompanyT"
        Me.CompanyT.PreventEnterBeep = True
        Me.CompanyT.ReadOnly = True
        Me.CompanyT.Size = New System.Drawing.Size(280, 23)
        Me.CompanyT.TabIndex = 5
        'GroupTT
        Me.GroupTT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.GroupTT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.GroupTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.GroupTT.DisabledForeColor = System.Drawing.Color.Black
        Me.GroupTT.DisplayMember = "Text"
        Me.GroupTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.GroupTT.Enabled = False
        Me.GroupTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupTT.ForeColor = System.Drawing.Color.Blue
        Me.GroupTT.FormattingEnabled = True
        Me.GroupTT.ItemHeight = 18
        Me.GroupTT.Location = New System.Drawing.Point(70, 10)
        Me.GroupTT.Name = "GroupTT"
        Me.GroupTT.Size = New System.Drawing.Size(280, 24)
        Me.GroupTT.Sorted = True
        Me.GroupTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.GroupTT.TabIndex = 1
        'CompanyTT
        Me.CompanyTT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CompanyTT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CompanyTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CompanyTT.DisabledForeColor = System.Drawing.Color.Black
        Me.CompanyTT.DisplayMember = "Text"
        Me.CompanyTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CompanyTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyTT.ForeColor = System.Drawing.Color.Blue
        Me.CompanyTT.FormattingEnabled = True
        Me.CompanyTT.ItemHeight = 17
        Me.CompanyTT.Location = New System.Drawing.Point(70, 190)
        Me.CompanyTT.Name = "CompanyTT"
        Me.CompanyTT.Size = New System.Drawing.Size(280, 23)
        Me.CompanyTT.Sorted = True
        Me.CompanyTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CompanyTT.TabIndex = 9
        'ZipTT
        Me.ZipTT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ZipTT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ZipTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.ZipTT.DisabledForeColor = System.Drawing.Color.Black
        Me.ZipTT.DisplayMember = "Text"
        Me.ZipTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ZipTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipTT.ForeColor = System.Drawing.Color.Blue
        Me.ZipTT.FormattingEnabled = True
        Me.ZipTT.ItemHeight = 17
        Me.ZipTT.Location = New System.Drawing.Point(70, 300)
        Me.ZipTT.Name = "ZipTT"
        Me.ZipTT.Size = New System.Drawing.Size(110, 23)
        Me.ZipTT.Sorted = True
        Me.ZipTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ZipTT.TabIndex = 13
        'CountryTT
        Me.CountryTT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CountryTT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CountryTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CountryTT.DisabledForeColor = System.Drawing.Color.Black
        Me.CountryTT.DisplayMember = "Text"
        Me.CountryTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CountryTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountryTT.ForeColor = System.Drawing.Color.Blue
        Me.CountryTT.FormattingEnabled = True
        Me.CountryTT.ItemHeight = 17
        Me.CountryTT.Location = New System.Drawing.Point(240, 300)
        Me.CountryTT.Name = "CountryTT"
        Me.CountryTT.Size = New System.Drawing.Size(110, 23)
        Me.CountryTT.Sorted = True
        Me.CountryTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CountryTT.TabIndex = 14
        'StateTT
        Me.StateTT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.StateTT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.StateTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.StateTT.DisabledForeColor = System.Drawing.Color.Black
        Me.StateTT.DisplayMember = "Text"
        Me.StateTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.StateTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateTT.ForeColor = System.Drawing.Color.Blue
        Me.StateTT.FormattingEnabled = True
        Me.StateTT.ItemHeight = 17
        Me.StateTT.Location = New System.Drawing.Point(240, 270)
        Me.StateTT.Name = "StateTT"
        Me.StateTT.Size = New System.Drawing.Size(110, 23)
        Me.StateTT.Sorted = True
        Me.StateTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.StateTT.TabIndex = 12
        'CityTT
        Me.CityTT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CityTT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CityTT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.CityTT.DisabledForeColor = System.Drawing.Color.Black
        Me.CityTT.DisplayMember = "Text"
        Me.CityTT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CityTT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityTT.ForeColor = System.Drawing.Color.Blue
        Me.CityTT.FormattingEnabled = True
        Me.CityTT.ItemHeight = 17
        Me.CityTT.Location = New System.Drawing.Point(70, 270)
        Me.CityTT.Name = "CityTT"
        Me.CityTT.Size = New System.Drawing.Size(110, 23)
        Me.CityTT.Sorted = True
        Me.CityTT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CityTT.TabIndex = 11
        'IDT
        Me.IDT.BackColor = System.Drawing.Color.Gainsboro
        Me.IDT.Border.Class = "TextBoxBorder"
        Me.IDT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IDT.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.IDT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDT.ForeColor = System.Drawing.Color.Blue
        Me.IDT.Location = New System.Drawing.Point(290, 10)
        Me.IDT.Name = "IDT"
        Me.IDT.PreventEnterBeep = True
        Me.IDT.ReadOnly = True
        Me.IDT.Size = New System.Drawing.Size(60, 23)
        Me.IDT.TabIndex = 61
        Me.IDT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'ItemContainer1
        Me.ItemContainer1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer1.Name = "ItemContainer1"
        Me.ItemContainer1.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer1.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'eCOPrintBB
        Me.eCOPrintBB.Image = CType(resources.GetObject("eCOPrintBB.Image"), System.Drawing.Image)
        Me.eCOPrintBB.Name = "eCOPrintBB"
        Me.eCOPrintBB.Text = "B2"
        'eCOPrintPreviewBB
        Me.eCOPrintPreviewBB.Image = CType(resources.GetObject("eCOPrintPreviewBB.Image"), System.Drawing.Image)
        Me.eCOPrintPreviewBB.Name = "eCOPrintPreviewBB"
        Me.eCOPrintPreviewBB.Text = "B3"
        'eCOStyleManager
        Me.eCOStyleManager.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
        Me.eCOStyleManager.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer)))
        'eCOProductsFlyOut
        Me.eCOProductsFlyOut.BackColor = System.Drawing.SystemColors.Control
        Me.eCOProductsFlyOut.CloseMode = DevComponents.DotNetBar.Controls.eFlyoutCloseMode.All
        Me.eCOProductsFlyOut.Content = Me.ePProductsFlyPanel
        Me.eCOProductsFlyOut.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.Manual
        Me.eCOProductsFlyOut.DropShadow = False
        Me.eCOProductsFlyOut.TargetControl = Me.ProductsTT
        'ePMakesFlyPanel
        Me.ePMakesFlyPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ePMakesFlyPanel.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.ePMakesFlyPanel.IsSplitterFixed = True
        Me.ePMakesFlyPanel.Location = New System.Drawing.Point(30, 170)
        Me.ePMakesFlyPanel.Name = "ePMakesFlyPanel"
        Me.ePMakesFlyPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        'ePMakesFlyPanel.Panel1
        Me.ePMakesFlyPanel.Panel1.Controls.Add(Me.ePBrandsFlyPanelSelectB)
        Me.ePMakesFlyPanel.Panel1.Controls.Add(Me.ePBrandsFlyPanelCloseB)
        Me.ePMakesFlyPanel.Panel1.Controls.Add(Me.KryptonLabel2)
        Me.ePMakesFlyPanel.Panel1.StateCommon.Color1 = System.Drawing.Color.White
        Me.ePMakesFlyPanel.Panel1.StateCommon.Color2 = System.Drawing.Color.White
        'ePMakesFlyPanel.Panel2
        Me.ePMakesFlyPanel.Panel2.Controls.Add(Me.GroupPanel5)
        Me.ePMakesFlyPanel.Panel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.ePMakesFlyPanel.Panel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.ePMakesFlyPanel.Size = New System.Drawing.Size(400, 400)
        Me.ePMakesFlyPanel.SplitterDistance = 25
        Me.ePMakesFlyPanel.SplitterWidth = 0
        Me.ePMakesFlyPanel.TabIndex = 10105
        Me.ePMakesFlyPanel.Visible = False
        'ePBrandsFlyPanelSelectB
        Me.ePBrandsFlyPanelSelectB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.ePBrandsFlyPanelSelectB.Dock = System.Windows.Forms.DockStyle.Right
        Me.ePBrandsFlyPanelSelectB.Location = New System.Drawing.Point(350, 0)
        Me.ePBrandsFlyPanelSelectB.Name = "ePBrandsFlyPanelSelectB"
        Me.ePBrandsFlyPanelSelectB.Size = New System.Drawing.Size(25, 25)
        Me.ePBrandsFlyPanelSelectB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.ePBrandsFlyPanelSelectB.TabIndex = 10
        Me.ePBrandsFlyPanelSelectB.Values.Image = CType(resources.GetObject("ePBrandsFlyPanelSelectB.Values.Image"), System.Drawing.Image)
        Me.ePBrandsFlyPanelSelectB.Values.Text = ""
        'ePBrandsFlyPanelCloseB
        Me.ePBrandsFlyPanelCloseB.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.ePBrandsFlyPanelCloseB.Dock = System.Windows.Forms.DockStyle.Right
        Me.ePBrandsFlyPanelCloseB.Location = New System.Drawing.Point(375, 0)
        Me.ePBrandsFlyPanelCloseB.Name = "ePBrandsFlyPanelCloseB"
        Me.ePBrandsFlyPanelCloseB.Size = New System.Drawing.Size(25, 25)
        Me.ePBrandsFlyPanelCloseB.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.ePBrandsFlyPanelCloseB.TabIndex = 9
        Me.ePBrandsFlyPanelCloseB.Values.Image = CType(resources.GetObject("ePBrandsFlyPanelCloseB.Values.Image"), System.Drawing.Image)
        Me.ePBrandsFlyPanelCloseB.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.ePBrandsFlyPanelCloseB.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.ePBrandsFlyPanelCloseB.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.ePBrandsFlyPanelCloseB.Values.ImageStates.ImageNormal = CType(resources.GetObject("ePBrandsFlyPanelCloseB.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.ePBrandsFlyPanelCloseB.Values.ImageStates.ImagePressed = CType(resources.GetObject("ePBrandsFlyPanelCloseB.Values.ImageStates.ImagePressed"), System.Drawing.Image)
        Me.ePBrandsFlyPanelCloseB.Values.ImageStates.ImageTracking = CType(resources.GetObject("ePBrandsFlyPanelCloseB.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.ePBrandsFlyPanelCloseB.Values.Text = ""
        'KryptonLabel2
        Me.KryptonLabel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonLabel2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.KryptonLabel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(116, 25)
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 4
        Me.KryptonLabel2.Values.Image = CType(resources.GetObject("KryptonLabel2.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel2.Values.Text = "ePContacts"
        'GroupPanel5
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.BrandsDGV)
        Me.GroupPanel5.Controls.Add(Me.BrandsTemp)
        Me.GroupPanel5.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel5.Location = New System.Drawing.Point(0, 0)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(400, 375)
        Me.GroupPanel5.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel5.Style.BackColorGradientAngle = 90
        Me.GroupPanel5.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderBottomWidth = 1
        Me.GroupPanel5.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupPanel5.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderLeftWidth = 1
        Me.GroupPanel5.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderRightWidth = 1
        Me.GroupPanel5.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderTopWidth = 1
        Me.GroupPanel5.Style.CornerDiameter = 4
        Me.GroupPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel5.Style.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupPanel5.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.TabIndex = 51
        Me.GroupPanel5.Text = "Brands"
        'BrandsDGV
        Me.BrandsDGV.AllowUserToAddRows = False
        Me.BrandsDGV.AllowUserToDeleteRows = False
        Me.BrandsDGV.AllowUserToResizeColumns = False
        Me.BrandsDGV.AllowUserToResizeRows = False
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BrandsDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.BrandsDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BrandsDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SelectBrands, Me.Brands})
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BrandsDGV.DefaultCellStyle = DataGridViewCellStyle30
        Me.BrandsDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrandsDGV.EnableHeadersVisualStyles = False
        Me.BrandsDGV.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.BrandsDGV.Location = New System.Drawing.Point(0, 21)
        Me.BrandsDGV.Name = "BrandsDGV"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BrandsDGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.BrandsDGV.RowHeadersVisible = False
        Me.BrandsDGV.Size = New System.Drawing.Size(398, 334)
        Me.BrandsDGV.TabIndex = 458
        'SelectBrands
        Me.SelectBrands.DataPropertyName = "Select"
        Me.SelectBrands.HeaderText = "Select"
        Me.SelectBrands.Name = "SelectBrands"
        Me.SelectBrands.Width = 50
        'Brands
        Me.Brands.DataPropertyName = "Brands"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Blue
        Me.Brands.DefaultCellStyle = DataGridViewCellStyle2
        Me.Brands.HeaderText = "Brands"
        Me.Brands.Name = "Brands"
        Me.Brands.ReadOnly = True
        Me.Brands.Width = 300
        'BrandsTemp
        Me.BrandsTemp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.BrandsTemp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BrandsTemp.BackColor = System.Drawing.Color.White
        Me.BrandsTemp.Border.Class = "TextBoxBorder"
        Me.BrandsTemp.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BrandsTemp.ButtonCustom2.Image = CType(resources.GetObject("BrandsTemp.ButtonCustom2.Image"), System.Drawing.Image)
        Me.BrandsTemp.DisabledBackColor = System.Drawing.SystemColors.Control
        Me.BrandsTemp.Dock = System.Windows.Forms.DockStyle.Top
        Me.BrandsTemp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrandsTemp.ForeColor = System.Drawing.Color.Blue
        Me.BrandsTemp.Location = New System.Drawing.Point(0, 0)
        Me.BrandsTemp.Name = "BrandsTemp"
        Me.BrandsTemp.PreventEnterBeep = True
        Me.BrandsTemp.Size = New System.Drawing.Size(398, 21)
        Me.BrandsTemp.TabIndex = 457
        Me.BrandsTemp.WatermarkFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'eCOBrandsFlyOut
        Me.eCOBrandsFlyOut.BackColor = System.Drawing.SystemColors.Control
        Me.eCOBrandsFlyOut.CloseMode = DevComponents.DotNetBar.Controls.eFlyoutCloseMode.All
        Me.eCOBrandsFlyOut.Content = Me.ePMakesFlyPanel
        Me.eCOBrandsFlyOut.DisplayMode = DevComponents.DotNetBar.Controls.eFlyoutDisplayMode.Manual
        Me.eCOBrandsFlyOut.DropShadow = False
        Me.eCOBrandsFlyOut.TargetControl = Me.BrandsTT
        'eOImage
        Me.eOImage.Images.AddRange(New System.Drawing.Image() {CType(resources.GetObject("eOImage.Images"), System.Drawing.Image)})
        'ePContacts
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(994, 626)
        Me.Controls.Add(Me.ePMakesFlyPanel)
        Me.Controls.Add(Me.ePSplitContainer)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "ePContacts"
        Me.RootElement.ApplyShapeToControl = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "eContactOrganiser By dalsaTra"
        Me.ThemeName = "VisualStudio2012Light"
        Me.ePSplitContainer.Panel1.ResumeLayout(False)
        Me.ePSplitContainer.Panel2.ResumeLayout(False)
        CType(Me.ePSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ePSplitContainer.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        CType(Me.ePProductsFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ePProductsFlyPanel.Panel1.ResumeLayout(False)
        Me.ePProductsFlyPanel.Panel1.PerformLayout()
        CType(Me.ePProductsFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ePProductsFlyPanel.Panel2.ResumeLayout(False)
        CType(Me.ePProductsFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ePProductsFlyPanel.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        CType(Me.ProductsDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ePDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ePSearchBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ePNoteG.ResumeLayout(False)
        Me.ePVisitingCardG.ResumeLayout(False)
        CType(Me.ePVisitingCardPB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ePPhotoG.ResumeLayout(False)
        CType(Me.ePPhotoPB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ePInfoBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ePDetailsG.ResumeLayout(False)
        Me.ePDetailsG.PerformLayout()
        CType(Me.CreatedT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel4.ResumeLayout(False)
        CType(Me.ModifiedT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel3.ResumeLayout(False)
        CType(Me.ePMakesFlyPanel.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ePMakesFlyPanel.Panel1.ResumeLayout(False)
        Me.ePMakesFlyPanel.Panel1.PerformLayout()
        CType(Me.ePMakesFlyPanel.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ePMakesFlyPanel.Panel2.ResumeLayout(False)
        CType(Me.ePMakesFlyPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ePMakesFlyPanel.ResumeLayout(False)
        Me.GroupPanel5.ResumeLayout(False)
        CType(Me.BrandsDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
