Imports Telerik.WinControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eWebWindowF
    Inherits Telerik.WinControls.UI.RadForm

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
        Dim ListViewDataItem1 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("eW")
        Dim ListViewGroup1 As Telerik.WinControls.UI.ListViewDataItemGroup = New Telerik.WinControls.UI.ListViewDataItemGroup("ListViewGroup 1")
        Dim ListViewGroup2 As Telerik.WinControls.UI.ListViewDataItemGroup = New Telerik.WinControls.UI.ListViewDataItemGroup("ListViewGroup 2")
        Dim ListViewGroup3 As Telerik.WinControls.UI.ListViewDataItemGroup = New Telerik.WinControls.UI.ListViewDataItemGroup("ListViewGroup 3")
        Dim ListViewGroup4 As Telerik.WinControls.UI.ListViewDataItemGroup = New Telerik.WinControls.UI.ListViewDataItemGroup("ListViewGroup 4")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eWebWindowF))
        Me.eWTabControl = New Telerik.WinControls.UI.RadPageView()
        Me.eWCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eWOpenCM = New System.Windows.Forms.ToolStripMenuItem()
        Me.eWTSS1 = New System.Windows.Forms.ToolStripSeparator()
        Me.eWListReloadCM = New System.Windows.Forms.ToolStripMenuItem()
        Me.eWTSS2 = New System.Windows.Forms.ToolStripSeparator()
        Me.eWListAddCM = New System.Windows.Forms.ToolStripMenuItem()
        Me.eWListSaveCM = New System.Windows.Forms.ToolStripMenuItem()
        Me.eWCloseCM = New System.Windows.Forms.ToolStripMenuItem()
        Me.eWHomePage = New Telerik.WinControls.UI.RadPageViewPage()
        Me.eWWebList = New Telerik.WinControls.UI.RadListView()
        Me.eWImages = New System.Windows.Forms.ImageList(Me.components)
        Me.eWWebWindow = New DevComponents.DotNetBar.LabelX()
        Me.eWJPTS = New DevComponents.DotNetBar.LabelX()
        Me.eWMakeInIndia = New System.Windows.Forms.PictureBox()
        Me.eWAddTabPage = New DevComponents.DotNetBar.ButtonItem()
        Me.eWVisualStudio2012LightTheme = New Telerik.WinControls.Themes.VisualStudio2012LightTheme()
        Me.eOImage = New Syncfusion.Windows.Forms.Tools.ImageListAdv(Me.components)
        CType(Me.eWTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eWTabControl.SuspendLayout()
        Me.eWCM.SuspendLayout()
        Me.eWHomePage.SuspendLayout()
        CType(Me.eWWebList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eWMakeInIndia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eWTabControl
        '
        Me.eWTabControl.BackColor = System.Drawing.Color.Transparent
        Me.eWTabControl.ContextMenuStrip = Me.eWCM
        Me.eWTabControl.Controls.Add(Me.eWHomePage)
        Me.eWTabControl.DefaultPage = Me.eWHomePage
        Me.eWTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eWTabControl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eWTabControl.ItemSize = New System.Drawing.Size(150, 0)
        Me.eWTabControl.Location = New System.Drawing.Point(0, 0)
        Me.eWTabControl.Name = "eWTabControl"
        Me.eWTabControl.SelectedPage = Me.eWHomePage
        Me.eWTabControl.Size = New System.Drawing.Size(884, 559)
        Me.eWTabControl.TabIndex = 2
        Me.eWTabControl.Text = "eWebWindow"
        Me.eWTabControl.ThemeName = "VisualStudio2012Light"
        CType(Me.eWTabControl.GetChildAt(0), Telerik.WinControls.UI.RadPageViewStripElement).NewItemVisibility = Telerik.WinControls.UI.StripViewNewItemVisibility.[End]
        CType(Me.eWTabControl.GetChildAt(0), Telerik.WinControls.UI.RadPageViewStripElement).StripButtons = Telerik.WinControls.UI.StripViewButtons.All
        CType(Me.eWTabControl.GetChildAt(0), Telerik.WinControls.UI.RadPageViewStripElement).ItemFitMode = Telerik.WinControls.UI.StripViewItemFitMode.None
        CType(CType(Me.eWTabControl.GetChildAt(0), Telerik.WinControls.UI.RadPageViewStripElement), Telerik.WinControls.UI.RadPageViewElement).ShowItemCloseButton = True
        CType(CType(Me.eWTabControl.GetChildAt(0), Telerik.WinControls.UI.RadPageViewStripElement), Telerik.WinControls.UI.RadPageViewElement).ItemDragMode = Telerik.WinControls.UI.PageViewItemDragMode.Preview
        CType(CType(Me.eWTabControl.GetChildAt(0), Telerik.WinControls.UI.RadPageViewStripElement), Telerik.WinControls.UI.RadPageViewElement).ItemSizeMode = Telerik.WinControls.UI.PageViewItemSizeMode.EqualHeight
        CType(Me.eWTabControl.GetChildAt(0), Telerik.WinControls.VisualElement).BackColor = System.Drawing.Color.White
        CType(Me.eWTabControl.GetChildAt(0), Telerik.WinControls.RadElement).StretchHorizontally = False
        CType(Me.eWTabControl.GetChildAt(0), Telerik.WinControls.RadElement).StretchVertically = False
        '
        'eWCM
        '
        Me.eWCM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eWCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.eWOpenCM, Me.eWTSS1, Me.eWListReloadCM, Me.eWTSS2, Me.eWListAddCM, Me.eWListSaveCM, Me.eWCloseCM})
        Me.eWCM.Name = "eWCM"
        Me.eWCM.Size = New System.Drawing.Size(149, 126)
        '
        'eWOpenCM
        '
        Me.eWOpenCM.Image = CType(resources.GetObject("eWOpenCM.Image"), System.Drawing.Image)
        Me.eWOpenCM.Name = "eWOpenCM"
        Me.eWOpenCM.Size = New System.Drawing.Size(148, 22)
        Me.eWOpenCM.Text = "Open Website"
        '
        'eWTSS1
        '
        Me.eWTSS1.Name = "eWTSS1"
        Me.eWTSS1.Size = New System.Drawing.Size(145, 6)
        '
        'eWListReloadCM
        '
        Me.eWListReloadCM.Image = CType(resources.GetObject("eWListReloadCM.Image"), System.Drawing.Image)
        Me.eWListReloadCM.Name = "eWListReloadCM"
        Me.eWListReloadCM.Size = New System.Drawing.Size(148, 22)
        Me.eWListReloadCM.Text = "Reload List"
        '
        'eWTSS2
        '
        Me.eWTSS2.Name = "eWTSS2"
        Me.eWTSS2.Size = New System.Drawing.Size(145, 6)
        '
        'eWListAddCM
        '
        Me.eWListAddCM.Image = CType(resources.GetObject("eWListAddCM.Image"), System.Drawing.Image)
        Me.eWListAddCM.Name = "eWListAddCM"
        Me.eWListAddCM.Size = New System.Drawing.Size(148, 22)
        Me.eWListAddCM.Text = "Add List"
        '
        'eWListSaveCM
        '
        Me.eWListSaveCM.Image = CType(resources.GetObject("eWListSaveCM.Image"), System.Drawing.Image)
        Me.eWListSaveCM.Name = "eWListSaveCM"
        Me.eWListSaveCM.Size = New System.Drawing.Size(148, 22)
        Me.eWListSaveCM.Text = "Save List"
        '
        'eWCloseCM
        '
        Me.eWCloseCM.Image = CType(resources.GetObject("eWCloseCM.Image"), System.Drawing.Image)
        Me.eWCloseCM.Name = "eWCloseCM"
        Me.eWCloseCM.Size = New System.Drawing.Size(148, 22)
        Me.eWCloseCM.Text = "Close"
        '
        'eWHomePage
        '
        Me.eWHomePage.Controls.Add(Me.eWWebList)
        Me.eWHomePage.Controls.Add(Me.eWWebWindow)
        Me.eWHomePage.Controls.Add(Me.eWJPTS)
        Me.eWHomePage.Controls.Add(Me.eWMakeInIndia)
        Me.eWHomePage.Image = CType(resources.GetObject("eWHomePage.Image"), System.Drawing.Image)
        Me.eWHomePage.ItemSize = New System.Drawing.SizeF(126.0!, 25.0!)
        Me.eWHomePage.Location = New System.Drawing.Point(5, 31)
        Me.eWHomePage.Name = "eWHomePage"
        Me.eWHomePage.Size = New System.Drawing.Size(874, 523)
        Me.eWHomePage.Text = "eWebWindow"
        '
        'eWWebList
        '
        Me.eWWebList.AllowEdit = False
        Me.eWWebList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.eWWebList.ContextMenuStrip = Me.eWCM
        Me.eWWebList.FullRowSelect = False
        ListViewGroup1.Text = "ListViewGroup 1"
        ListViewGroup2.Text = "ListViewGroup 2"
        ListViewGroup3.Text = "ListViewGroup 3"
        ListViewGroup4.Text = "ListViewGroup 4"
        Me.eWWebList.Groups.AddRange(New Telerik.WinControls.UI.ListViewDataItemGroup() {ListViewGroup1, ListViewGroup2, ListViewGroup3, ListViewGroup4})
        Me.eWWebList.ImageList = Me.eWImages
        ListViewDataItem1.Image = CType(resources.GetObject("ListViewDataItem1.Image"), System.Drawing.Image)
        ListViewDataItem1.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        ListViewDataItem1.Text = "eW"
        ListViewDataItem1.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        ListViewDataItem1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.eWWebList.Items.AddRange(New Telerik.WinControls.UI.ListViewDataItem() {ListViewDataItem1})
        Me.eWWebList.ItemSize = New System.Drawing.Size(150, 100)
        Me.eWWebList.Location = New System.Drawing.Point(10, 100)
        Me.eWWebList.Name = "eWWebList"
        Me.eWWebList.ShowGridLines = True
        Me.eWWebList.Size = New System.Drawing.Size(856, 335)
        Me.eWWebList.TabIndex = 10239
        Me.eWWebList.Text = "Website List"
        Me.eWWebList.ViewType = Telerik.WinControls.UI.ListViewType.IconsView
        '
        'eWImages
        '
        Me.eWImages.ImageStream = CType(resources.GetObject("eWImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.eWImages.TransparentColor = System.Drawing.Color.Transparent
        Me.eWImages.Images.SetKeyName(0, "eWebWindow64")
        Me.eWImages.Images.SetKeyName(1, "eWebWindow24")
        '
        'eWWebWindow
        '
        Me.eWWebWindow.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eWWebWindow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eWWebWindow.Image = CType(resources.GetObject("eWWebWindow.Image"), System.Drawing.Image)
        Me.eWWebWindow.Location = New System.Drawing.Point(10, 10)
        Me.eWWebWindow.Name = "eWWebWindow"
        Me.eWWebWindow.Size = New System.Drawing.Size(170, 70)
        Me.eWWebWindow.TabIndex = 10238
        Me.eWWebWindow.Text = "eWebWindow"
        '
        'eWJPTS
        '
        Me.eWJPTS.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.eWJPTS.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eWJPTS.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eWJPTS.Image = CType(resources.GetObject("eWJPTS.Image"), System.Drawing.Image)
        Me.eWJPTS.Location = New System.Drawing.Point(10, 455)
        Me.eWJPTS.Name = "eWJPTS"
        Me.eWJPTS.Size = New System.Drawing.Size(180, 70)
        Me.eWJPTS.TabIndex = 10237
        Me.eWJPTS.Text = "EXAMPLE CORP"
        '
        'eWMakeInIndia
        '
        Me.eWMakeInIndia.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eWMakeInIndia.BackColor = System.Drawing.Color.Transparent
        Me.eWMakeInIndia.Image = CType(resources.GetObject("eWMakeInIndia.Image"), System.Drawing.Image)
        Me.eWMakeInIndia.Location = New System.Drawing.Point(760, 450)
        Me.eWMakeInIndia.Name = "eWMakeInIndia"
        Me.eWMakeInIndia.Size = New System.Drawing.Size(100, 70)
        Me.eWMakeInIndia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.eWMakeInIndia.TabIndex = 10236
        Me.eWMakeInIndia.TabStop = False
        '
        'eWAddTabPage
        '
        Me.eWAddTabPage.FixedSize = New System.Drawing.Size(25, 0)
        Me.eWAddTabPage.Icon = CType(resources.GetObject("eWAddTabPage.Icon"), System.Drawing.Icon)
        Me.eWAddTabPage.ImageFixedSize = New System.Drawing.Size(20, 20)
        Me.eWAddTabPage.ImageListSizeSelection = DevComponents.DotNetBar.eButtonImageListSelection.NotSet
        Me.eWAddTabPage.ImagePaddingHorizontal = 5
        Me.eWAddTabPage.ImagePaddingVertical = 15
        Me.eWAddTabPage.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.eWAddTabPage.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.eWAddTabPage.Name = "eWAddTabPage"
        Me.eWAddTabPage.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(2)
        '
        'eOImage
        '
        Me.eOImage.Images.AddRange(New System.Drawing.Image() {CType(resources.GetObject("eOImage.Images"), System.Drawing.Image)})
        '
        'eWebWindowF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 559)
        Me.Controls.Add(Me.eWTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "eWebWindowF"
        Me.RootElement.ApplyShapeToControl = True
        Me.Text = "eWebWindow"
        Me.ThemeName = "VisualStudio2012Light"
        CType(Me.eWTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eWTabControl.ResumeLayout(False)
        Me.eWCM.ResumeLayout(False)
        Me.eWHomePage.ResumeLayout(False)
        CType(Me.eWWebList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eWMakeInIndia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents eWTabControl As Telerik.WinControls.UI.RadPageView
    Public WithEvents eWHomePage As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents eWAddTabB As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents eWAddTabPage As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents eWMakeInIndia As Windows.Forms.PictureBox
    Friend WithEvents eWJPTS As DevComponents.DotNetBar.LabelX
    Friend WithEvents eWWebWindow As DevComponents.DotNetBar.LabelX
    Friend WithEvents eWCM As Windows.Forms.ContextMenuStrip
    Friend WithEvents eWListReloadCM As Windows.Forms.ToolStripMenuItem
    Friend WithEvents eWListSaveCM As Windows.Forms.ToolStripMenuItem
    Friend WithEvents eWCloseCM As Windows.Forms.ToolStripMenuItem
    Friend WithEvents eWImages As Windows.Forms.ImageList
    Friend WithEvents eWListAddCM As Windows.Forms.ToolStripMenuItem
    Friend WithEvents eWOpenCM As Windows.Forms.ToolStripMenuItem
    Friend WithEvents eWTSS1 As Windows.Forms.ToolStripSeparator
    Friend WithEvents eWTSS2 As Windows.Forms.ToolStripSeparator
    Public WithEvents eWWebList As Telerik.WinControls.UI.RadListView
    Friend WithEvents eWVisualStudio2012LightTheme As Telerik.WinControls.Themes.VisualStudio2012LightTheme
    Friend WithEvents eOImage As Syncfusion.Windows.Forms.Tools.ImageListAdv
End Class
