Partial Public Class eDrawingPad
    Inherits UserControl

#Region "Windows Form Designer generated code"

    ''' <summary> 
    ''' Required method for Designer support - do not modify 
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDrawingPad))
        Me.eDKBarTop = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.eDTitleBlockCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDmOrderObjectCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDSTop4 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSTop3 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSTop2 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDSTop1 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKBarRight = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.eDKBarBottom = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.eDSBottom1 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDmObjectSnapCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDKBarLeft = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.eDmTextCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDmEllipseCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDmCircleCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDmArcCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDmRectangleCM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDPanelDRGPAD = New DevComponents.DotNetBar.PanelEx()
        Me.eDCommandT = New System.Windows.Forms.TextBox()
        Me.eDCommandDescriT = New System.Windows.Forms.RichTextBox()
        Me.eDAddPopUpMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDDeletePopUpMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.eDPropertyWindow = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.eDPropertyPanel = New DevComponents.DotNetBar.PanelEx()
        Me.eDImage16 = New System.Windows.Forms.ImageList(Me.components)
        Me.eDImage32 = New System.Windows.Forms.ImageList(Me.components)
        Me.eDPropertyCollapse = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDPropertyExpand = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.eDKmHatch = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmText = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmPoint = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmEllipse = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmCircle = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmArc = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmRectangle = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmSPline = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmPolygon = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmPLine = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmRay = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmXLine = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmLine = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmArea = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmDistance = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmDimLeader = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmDimAngle = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmDimDiameter = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmDimRad = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmDimOrd = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmDimAlign = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmDimLinear = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmDimStyle = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKMSnap = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKMGrid = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKMOrtho = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKMLWTB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKMOsnap = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKMPolarTrack = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmFillet = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmBreak = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmStretch = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmOffset = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmExtend = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmTrim = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmJoin = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmExplode = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmMirror = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmScale = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmCopyEnter = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmRotate = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmMove = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmErase = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmProperty = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmExport = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmTitleBlock = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmPlugIn = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmOrderObject = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmPan = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmReDraw = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmZoomPrevious = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmZoomRectangle = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmZoomWindow = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmZoomOut = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmZoomIn = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmZoomAll = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmDrgParameter = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmOptions = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmImages = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmLayouts = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmPointStyle = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmTextStyle = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmBlock = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmColors = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmLineTypes = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmLayers = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmDelete = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmPaste = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmCopy = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmCut = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmReDo = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmUnDo = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmPrint = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmSaveAs = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmSave = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmOpen = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmNewTemplate = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmNew = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDKmImport = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDA2TITLEBLOCKTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDA3TITLEBLOCKTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDA4TITLEBLOCKTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboveTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrontTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnderTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllPointTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.SnapToEndPointsTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.SnapToMiddlePointTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.SnapToCenterPointTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.SnapToNodeTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.SnapToQuadrantTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.SnapToInterSectionTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.SnapToInsertionTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.SnapToPerpendicularTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.SnapToTangentTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.SnapToNearerTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelSnapTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.SingleRowTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiRowTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArchedTextTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.CenterTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.AxisEndTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByRectangleTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.CenterRadiusTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.Point2TM = New System.Windows.Forms.ToolStripMenuItem()
        Me.Point3TM = New System.Windows.Forms.ToolStripMenuItem()
        Me.PointArc3TM = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartCenterEndTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartCenterAngleTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartCenterLengthTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartEndAngleTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartEndDirectionTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartEndRadiusTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.CenterStartEndTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.CenterStartAngleTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.CenterStartLengthTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContinuousTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.PointRect2TM = New System.Windows.Forms.ToolStripMenuItem()
        Me.PointRect3TM = New System.Windows.Forms.ToolStripMenuItem()
        Me.CenterSizeAngleTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDTSMAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDDeleteFeederTM = New System.Windows.Forms.ToolStripMenuItem()
        Me.eDTitleBlockCM.SuspendLayout()
        Me.eDmOrderObjectCM.SuspendLayout()
        Me.eDmObjectSnapCM.SuspendLayout()
        Me.eDmTextCM.SuspendLayout()
        Me.eDmEllipseCM.SuspendLayout()
        Me.eDmCircleCM.SuspendLayout()
        Me.eDmArcCM.SuspendLayout()
        Me.eDmRectangleCM.SuspendLayout()
        Me.eDAddPopUpMenu.SuspendLayout()
        Me.eDDeletePopUpMenu.SuspendLayout()
        CType(Me.eDPropertyWindow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDPropertyWindow.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDPropertyWindow.Panel.SuspendLayout()
        Me.eDPropertyWindow.SuspendLayout()
        Me.SuspendLayout()
        '
        'eDKBarTop
        '
        Me.eDKBarTop.AllowButtonSpecToolTips = True
        Me.eDKBarTop.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDKmProperty, Me.eDKmExport, Me.eDKmTitleBlock, Me.eDKmPlugIn, Me.eDKmOrderObject, Me.eDKmPan, Me.eDKmReDraw, Me.eDSTop4, Me.eDKmZoomPrevious, Me.eDKmZoomRectangle, Me.eDKmZoomWindow, Me.eDKmZoomOut, Me.eDKmZoomIn, Me.eDKmZoomAll, Me.eDSTop3, Me.eDKmDrgParameter, Me.eDKmOptions, Me.eDKmImages, Me.eDKmLayouts, Me.eDKmPointStyle, Me.eDKmTextStyle, Me.eDKmBlock, Me.eDKmColors, Me.eDKmLineTypes, Me.eDKmLayers, Me.eDSTop2, Me.eDKmDelete, Me.eDKmPaste, Me.eDKmCopy, Me.eDKmCut, Me.eDKmReDo, Me.eDKmUnDo, Me.eDSTop1, Me.eDKmPrint, Me.eDKmSaveAs, Me.eDKmSave, Me.eDKmOpen, Me.eDKmNewTemplate, Me.eDKmNew, Me.eDKmImport})
        Me.eDKBarTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.eDKBarTop.Location = New System.Drawing.Point(0, 0)
        Me.eDKBarTop.Name = "eDKBarTop"
        Me.eDKBarTop.Size = New System.Drawing.Size(1049, 28)
        Me.eDKBarTop.TabIndex = 10224
        Me.eDKBarTop.Values.Description = ""
        Me.eDKBarTop.Values.Heading = ""
        Me.eDKBarTop.Values.Image = Nothing
        '
        'eDTitleBlockCM
        '
        Me.eDTitleBlockCM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDTitleBlockCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.eDA2TITLEBLOCKTM, Me.eDA3TITLEBLOCKTM, Me.eDA4TITLEBLOCKTM})
        Me.eDTitleBlockCM.Name = "PopUpMenu"
        Me.eDTitleBlockCM.Size = New System.Drawing.Size(159, 70)
        '
        'eDmOrderObjectCM
        '
        Me.eDmOrderObjectCM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDmOrderObjectCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboveTM, Me.BackTM, Me.FrontTM, Me.UnderTM})
        Me.eDmOrderObjectCM.Name = "PopUpMenu"
        Me.eDmOrderObjectCM.Size = New System.Drawing.Size(109, 92)
        '
        'eDSTop4
        '
        Me.eDSTop4.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDSTop4.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.eDSTop4.Text = "|"
        Me.eDSTop4.ToolTipImage = CType(resources.GetObject("eDSTop4.ToolTipImage"), System.Drawing.Image)
        Me.eDSTop4.UniqueName = "C6DEAD921D174062778D4A5553F5CF3A"
        '
        'eDSTop3
        '
        Me.eDSTop3.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDSTop3.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.eDSTop3.Text = "|"
        Me.eDSTop3.ToolTipImage = CType(resources.GetObject("eDSTop3.ToolTipImage"), System.Drawing.Image)
        Me.eDSTop3.UniqueName = "A582A2F4D66747D156B0BF1A2FFA4374"
        '
        'eDSTop2
        '
        Me.eDSTop2.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDSTop2.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.eDSTop2.Text = "|"
        Me.eDSTop2.ToolTipImage = CType(resources.GetObject("eDSTop2.ToolTipImage"), System.Drawing.Image)
        Me.eDSTop2.UniqueName = "30994F37791649E4B3926558D37BC479"
        '
        'eDSTop1
        '
        Me.eDSTop1.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDSTop1.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.eDSTop1.Text = "|"
        Me.eDSTop1.ToolTipImage = CType(resources.GetObject("eDSTop1.ToolTipImage"), System.Drawing.Image)
        Me.eDSTop1.UniqueName = "ECF38308E9A04740D4AE34F8BDE8385D"
        '
        'eDKBarRight
        '
        Me.eDKBarRight.AllowButtonSpecToolTips = True
        Me.eDKBarRight.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDKmFillet, Me.eDKmBreak, Me.eDKmStretch, Me.eDKmOffset, Me.eDKmExtend, Me.eDKmTrim, Me.eDKmJoin, Me.eDKmExplode, Me.eDKmMirror, Me.eDKmScale, Me.eDKmCopyEnter, Me.eDKmRotate, Me.eDKmMove, Me.eDKmErase})
        Me.eDKBarRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDKBarRight.Location = New System.Drawing.Point(1021, 28)
        Me.eDKBarRight.Name = "eDKBarRight"
        Me.eDKBarRight.Orientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Right
        Me.eDKBarRight.Size = New System.Drawing.Size(28, 515)
        Me.eDKBarRight.TabIndex = 10229
        Me.eDKBarRight.Values.Description = ""
        Me.eDKBarRight.Values.Heading = ""
        Me.eDKBarRight.Values.Image = Nothing
        '
        'eDKBarBottom
        '
        Me.eDKBarBottom.AllowButtonSpecToolTips = True
        Me.eDKBarBottom.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDKmArea, Me.eDKmDistance, Me.eDKmDimLeader, Me.eDKmDimAngle, Me.eDKmDimDiameter, Me.eDKmDimRad, Me.eDKmDimOrd, Me.eDKmDimAlign, Me.eDKmDimLinear, Me.eDKmDimStyle, Me.eDKMSnap, Me.eDKMGrid, Me.eDKMOrtho, Me.eDKMLWTB, Me.eDSBottom1, Me.eDKMOsnap, Me.eDKMPolarTrack})
        Me.eDKBarBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.eDKBarBottom.Location = New System.Drawing.Point(0, 515)
        Me.eDKBarBottom.Name = "eDKBarBottom"
        Me.eDKBarBottom.Orientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Bottom
        Me.eDKBarBottom.Size = New System.Drawing.Size(1021, 28)
        Me.eDKBarBottom.TabIndex = 10228
        Me.eDKBarBottom.Values.Description = ""
        Me.eDKBarBottom.Values.Heading = ""
        Me.eDKBarBottom.Values.Image = Nothing
        '
        'eDSBottom1
        '
        Me.eDSBottom1.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDSBottom1.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.eDSBottom1.Text = "|"
        Me.eDSBottom1.ToolTipImage = CType(resources.GetObject("eDSBottom1.ToolTipImage"), System.Drawing.Image)
        Me.eDSBottom1.UniqueName = "42F9E2F1918A44CA71A2D699F2072C24"
        '
        'eDmObjectSnapCM
        '
        Me.eDmObjectSnapCM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDmObjectSnapCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllPointTM, Me.SnapToEndPointsTM, Me.SnapToMiddlePointTM, Me.SnapToCenterPointTM, Me.SnapToNodeTM, Me.SnapToQuadrantTM, Me.SnapToInterSectionTM, Me.SnapToInsertionTM, Me.SnapToPerpendicularTM, Me.SnapToTangentTM, Me.SnapToNearerTM, Me.SettingTM, Me.CancelSnapTM})
        Me.eDmObjectSnapCM.Name = "PopUpMenu"
        Me.eDmObjectSnapCM.Size = New System.Drawing.Size(192, 290)
        '
        'eDKBarLeft
        '
        Me.eDKBarLeft.AllowButtonSpecToolTips = True
        Me.eDKBarLeft.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.eDKmHatch, Me.eDKmText, Me.eDKmPoint, Me.eDKmEllipse, Me.eDKmCircle, Me.eDKmArc, Me.eDKmRectangle, Me.eDKmSPline, Me.eDKmPolygon, Me.eDKmPLine, Me.eDKmRay, Me.eDKmXLine, Me.eDKmLine})
        Me.eDKBarLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.eDKBarLeft.Location = New System.Drawing.Point(0, 28)
        Me.eDKBarLeft.Name = "eDKBarLeft"
        Me.eDKBarLeft.Orientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Right
        Me.eDKBarLeft.Size = New System.Drawing.Size(28, 487)
        Me.eDKBarLeft.TabIndex = 10229
        Me.eDKBarLeft.Values.Description = ""
        Me.eDKBarLeft.Values.Heading = ""
        Me.eDKBarLeft.Values.Image = Nothing
        '
        'eDmTextCM
        '
        Me.eDmTextCM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDmTextCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SingleRowTM, Me.MultiRowTM, Me.ArchedTextTM})
        Me.eDmTextCM.Name = "PopUpMenu"
        Me.eDmTextCM.Size = New System.Drawing.Size(137, 70)
        '
        'eDmEllipseCM
        '
        Me.eDmEllipseCM.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDmEllipseCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CenterTM, Me.AxisEndTM, Me.ByRectangleTM})
        Me.eDmEllipseCM.Name = "PopUpMenu"
        Me.eDmEllipseCM.Size = New System.Drawing.Size(146, 70)
        '
        'eDmCircleCM
        '
        Me.eDmCircleCM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDmCircleCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CenterRadiusTM, Me.Point2TM, Me.Point3TM})
        Me.eDmCircleCM.Name = "PopUpMenu"
        Me.eDmCircleCM.Size = New System.Drawing.Size(151, 70)
        '
        'eDmArcCM
        '
        Me.eDmArcCM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDmArcCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PointArc3TM, Me.StartCenterEndTM, Me.StartCenterAngleTM, Me.StartCenterLengthTM, Me.StartEndAngleTM, Me.StartEndDirectionTM, Me.StartEndRadiusTM, Me.CenterStartEndTM, Me.CenterStartAngleTM, Me.CenterStartLengthTM, Me.ContinuousTM})
        Me.eDmArcCM.Name = "PopUpMenu"
        Me.eDmArcCM.Size = New System.Drawing.Size(183, 246)
        '
        'eDmRectangleCM
        '
        Me.eDmRectangleCM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDmRectangleCM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PointRect2TM, Me.PointRect3TM, Me.CenterSizeAngleTM})
        Me.eDmRectangleCM.Name = "PopUpMenu"
        Me.eDmRectangleCM.Size = New System.Drawing.Size(173, 70)
        '
        'eDPanelDRGPAD
        '
        Me.eDPanelDRGPAD.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDPanelDRGPAD.DisabledBackColor = System.Drawing.Color.Empty
        Me.eDPanelDRGPAD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDPanelDRGPAD.Location = New System.Drawing.Point(28, 28)
        Me.eDPanelDRGPAD.Name = "eDPanelDRGPAD"
        Me.eDPanelDRGPAD.Size = New System.Drawing.Size(793, 439)
        Me.eDPanelDRGPAD.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.eDPanelDRGPAD.Style.BackColor1.Color = System.Drawing.Color.White
        Me.eDPanelDRGPAD.Style.BackColor2.Color = System.Drawing.Color.White
        Me.eDPanelDRGPAD.Style.Border = CType(1, DevComponents.DotNetBar.eBorderType)
        Me.eDPanelDRGPAD.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.eDPanelDRGPAD.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.eDPanelDRGPAD.Style.GradientAngle = 90
        Me.eDPanelDRGPAD.TabIndex = 10234
        '
        'eDCommandT
        '
        Me.eDCommandT.BackColor = System.Drawing.Color.White
        Me.eDCommandT.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.eDCommandT.Location = New System.Drawing.Point(28, 467)
        Me.eDCommandT.Name = "eDCommandT"
        Me.eDCommandT.ReadOnly = True
        Me.eDCommandT.Size = New System.Drawing.Size(993, 20)
        Me.eDCommandT.TabIndex = 10239
        Me.eDCommandT.Text = "Command :"
        '
        'eDCommandDescriT
        '
        Me.eDCommandDescriT.BackColor = System.Drawing.Color.White
        Me.eDCommandDescriT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.eDCommandDescriT.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.eDCommandDescriT.Location = New System.Drawing.Point(28, 487)
        Me.eDCommandDescriT.Name = "eDCommandDescriT"
        Me.eDCommandDescriT.ReadOnly = True
        Me.eDCommandDescriT.Size = New System.Drawing.Size(993, 28)
        Me.eDCommandDescriT.TabIndex = 10238
        Me.eDCommandDescriT.Text = ""
        '
        'eDAddPopUpMenu
        '
        Me.eDAddPopUpMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDAddPopUpMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.eDTSMAdd})
        Me.eDAddPopUpMenu.Name = "PopUpMenu"
        Me.eDAddPopUpMenu.Size = New System.Drawing.Size(91, 26)
        '
        'eDDeletePopUpMenu
        '
        Me.eDDeletePopUpMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.eDDeletePopUpMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.eDDeleteFeederTM})
        Me.eDDeletePopUpMenu.Name = "PopUpMenu"
        Me.eDDeletePopUpMenu.Size = New System.Drawing.Size(105, 26)
        '
        'eDPropertyWindow
        '
        Me.eDPropertyWindow.AllowButtonSpecToolTips = True
        Me.eDPropertyWindow.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.eDPropertyCollapse, Me.eDPropertyExpand})
        Me.eDPropertyWindow.Dock = System.Windows.Forms.DockStyle.Right
        Me.eDPropertyWindow.GroupBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.eDPropertyWindow.HeaderVisibleSecondary = False
        Me.eDPropertyWindow.Location = New System.Drawing.Point(821, 28)
        Me.eDPropertyWindow.Name = "eDPropertyWindow"
        '
        'eDPropertyWindow.Panel
        '
        Me.eDPropertyWindow.Panel.Controls.Add(Me.eDPropertyPanel)
        Me.eDPropertyWindow.Size = New System.Drawing.Size(200, 439)
        Me.eDPropertyWindow.StateCommon.HeaderPrimary.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.eDPropertyWindow.StateNormal.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.eDPropertyWindow.StateNormal.HeaderPrimary.Border.Rounding = 0
        Me.eDPropertyWindow.StateNormal.HeaderPrimary.Border.Width = 1
        Me.eDPropertyWindow.StateNormal.HeaderPrimary.Content.LongText.Color1 = System.Drawing.Color.Blue
        Me.eDPropertyWindow.StateNormal.HeaderPrimary.Content.LongText.Color2 = System.Drawing.Color.Blue
        Me.eDPropertyWindow.StateNormal.HeaderPrimary.Content.LongText.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDPropertyWindow.StateNormal.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.eDPropertyWindow.StateNormal.HeaderPrimary.Content.ShortText.Color2 = System.Drawing.Color.Blue
        Me.eDPropertyWindow.StateNormal.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDPropertyWindow.TabIndex = 10240
        Me.eDPropertyWindow.Tag = ""
        Me.eDPropertyWindow.ValuesPrimary.Heading = "Drawing Property"
        Me.eDPropertyWindow.ValuesPrimary.Image = CType(resources.GetObject("eDPropertyWindow.ValuesPrimary.Image"), System.Drawing.Image)
        Me.eDPropertyWindow.ValuesSecondary.Heading = ""
        '
        'eDPropertyPanel
        '
        Me.eDPropertyPanel.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.eDPropertyPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.eDPropertyPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDPropertyPanel.Location = New System.Drawing.Point(0, 0)
        Me.eDPropertyPanel.Name = "eDPropertyPanel"
        Me.eDPropertyPanel.Size = New System.Drawing.Size(198, 412)
        Me.eDPropertyPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.eDPropertyPanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.eDPropertyPanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.eDPropertyPanel.Style.Border = CType(1, DevComponents.DotNetBar.eBorderType)
        Me.eDPropertyPanel.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.eDPropertyPanel.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.eDPropertyPanel.Style.GradientAngle = 90
        Me.eDPropertyPanel.TabIndex = 10221
        '
        'eDImage16
        '
        Me.eDImage16.ImageStream = CType(resources.GetObject("eDImage16.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.eDImage16.TransparentColor = System.Drawing.Color.Transparent
        Me.eDImage16.Images.SetKeyName(0, "dradaRio16.ico")
        '
        'eDImage32
        '
        Me.eDImage32.ImageStream = CType(resources.GetObject("eDImage32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.eDImage32.TransparentColor = System.Drawing.Color.Transparent
        Me.eDImage32.Images.SetKeyName(0, "dradaRio32.ico")
        '
        'eDPropertyCollapse
        '
        Me.eDPropertyCollapse.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDPropertyCollapse.Image = CType(resources.GetObject("eDPropertyCollapse.Image"), System.Drawing.Image)
        Me.eDPropertyCollapse.UniqueName = "AAE354DF114D4C0B12B4B74D7B7EC8AA"
        '
        'eDPropertyExpand
        '
        Me.eDPropertyExpand.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDPropertyExpand.Image = CType(resources.GetObject("eDPropertyExpand.Image"), System.Drawing.Image)
        Me.eDPropertyExpand.UniqueName = "E3EC88F7695F42384DA3696A45BF787D"
        Me.eDPropertyExpand.Visible = False
        '
        'eDKmHatch
        '
        Me.eDKmHatch.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmHatch.Image = CType(resources.GetObject("eDKmHatch.Image"), System.Drawing.Image)
        Me.eDKmHatch.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmHatch.ToolTipBody = "Hatch"
        Me.eDKmHatch.ToolTipImage = CType(resources.GetObject("eDKmHatch.ToolTipImage"), System.Drawing.Image)
        Me.eDKmHatch.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmHatch.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmHatch.UniqueName = "B210D1A256D94E8B6E871EF37375A4BA"
        '
        'eDKmText
        '
        Me.eDKmText.ContextMenuStrip = Me.eDmTextCM
        Me.eDKmText.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmText.Image = CType(resources.GetObject("eDKmText.Image"), System.Drawing.Image)
        Me.eDKmText.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmText.ToolTipBody = "Text"
        Me.eDKmText.ToolTipImage = CType(resources.GetObject("eDKmText.ToolTipImage"), System.Drawing.Image)
        Me.eDKmText.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmText.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmText.UniqueName = "521C4B9010C5444E139ACC28241FACFD"
        '
        'eDKmPoint
        '
        Me.eDKmPoint.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmPoint.Image = CType(resources.GetObject("eDKmPoint.Image"), System.Drawing.Image)
        Me.eDKmPoint.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmPoint.ToolTipBody = "Point"
        Me.eDKmPoint.ToolTipImage = CType(resources.GetObject("eDKmPoint.ToolTipImage"), System.Drawing.Image)
        Me.eDKmPoint.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmPoint.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmPoint.UniqueName = "85F33E317654410054BC3BE9DCF074AB"
        '
        'eDKmEllipse
        '
        Me.eDKmEllipse.ContextMenuStrip = Me.eDmEllipseCM
        Me.eDKmEllipse.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmEllipse.Image = CType(resources.GetObject("eDKmEllipse.Image"), System.Drawing.Image)
        Me.eDKmEllipse.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmEllipse.ToolTipBody = "Ellipse"
        Me.eDKmEllipse.ToolTipImage = CType(resources.GetObject("eDKmEllipse.ToolTipImage"), System.Drawing.Image)
        Me.eDKmEllipse.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmEllipse.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmEllipse.UniqueName = "E6A52CF9A29A4082AB97322ACD55CAE7"
        '
        'eDKmCircle
        '
        Me.eDKmCircle.ContextMenuStrip = Me.eDmCircleCM
        Me.eDKmCircle.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmCircle.Image = CType(resources.GetObject("eDKmCircle.Image"), System.Drawing.Image)
        Me.eDKmCircle.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmCircle.ToolTipBody = "Circle"
        Me.eDKmCircle.ToolTipImage = CType(resources.GetObject("eDKmCircle.ToolTipImage"), System.Drawing.Image)
        Me.eDKmCircle.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmCircle.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmCircle.UniqueName = "39DE7FDD8A6645CF529DF19635AB8A32"
        '
        'eDKmArc
        '
        Me.eDKmArc.ContextMenuStrip = Me.eDmArcCM
        Me.eDKmArc.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmArc.Image = CType(resources.GetObject("eDKmArc.Image"), System.Drawing.Image)
        Me.eDKmArc.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmArc.ToolTipBody = "Arc"
        Me.eDKmArc.ToolTipImage = CType(resources.GetObject("eDKmArc.ToolTipImage"), System.Drawing.Image)
        Me.eDKmArc.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmArc.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmArc.UniqueName = "86B08C4F847343B166B0915E3EA086CB"
        '
        'eDKmRectangle
        '
        Me.eDKmRectangle.ContextMenuStrip = Me.eDmRectangleCM
        Me.eDKmRectangle.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmRectangle.Image = CType(resources.GetObject("eDKmRectangle.Image"), System.Drawing.Image)
        Me.eDKmRectangle.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmRectangle.Style = CType(11, ComponentFactory.Krypton.Toolkit.PaletteButtonStyle)
        Me.eDKmRectangle.ToolTipBody = "Rectangle"
        Me.eDKmRectangle.ToolTipImage = CType(resources.GetObject("eDKmRectangle.ToolTipImage"), System.Drawing.Image)
        Me.eDKmRectangle.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmRectangle.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmRectangle.UniqueName = "037795D09BF9464F82A279AAF0EE4C54"
        '
        'eDKmSPline
        '
        Me.eDKmSPline.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmSPline.Image = CType(resources.GetObject("eDKmSPline.Image"), System.Drawing.Image)
        Me.eDKmSPline.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmSPline.ToolTipBody = "SPline"
        Me.eDKmSPline.ToolTipImage = CType(resources.GetObject("eDKmSPline.ToolTipImage"), System.Drawing.Image)
        Me.eDKmSPline.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmSPline.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmSPline.UniqueName = "C33B89758F5F464BA68C86409EF6E83A"
        '
        'eDKmPolygon
        '
        Me.eDKmPolygon.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmPolygon.Image = CType(resources.GetObject("eDKmPolygon.Image"), System.Drawing.Image)
        Me.eDKmPolygon.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmPolygon.ToolTipBody = "Polygon"
        Me.eDKmPolygon.ToolTipImage = CType(resources.GetObject("eDKmPolygon.ToolTipImage"), System.Drawing.Image)
        Me.eDKmPolygon.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmPolygon.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmPolygon.UniqueName = "EA1C59E298D34886A587CEA38FE52F2A"
        '
        'eDKmPLine
        '
        Me.eDKmPLine.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmPLine.Image = CType(resources.GetObject("eDKmPLine.Image"), System.Drawing.Image)
        Me.eDKmPLine.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmPLine.ToolTipBody = "PLine"
        Me.eDKmPLine.ToolTipImage = CType(resources.GetObject("eDKmPLine.ToolTipImage"), System.Drawing.Image)
        Me.eDKmPLine.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmPLine.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmPLine.UniqueName = "3DED8A2C1B12472D308130E5DFCE1E2E"
        '
        'eDKmRay
        '
        Me.eDKmRay.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmRay.Image = CType(resources.GetObject("eDKmRay.Image"), System.Drawing.Image)
        Me.eDKmRay.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmRay.ToolTipBody = "Ray"
        Me.eDKmRay.ToolTipImage = CType(resources.GetObject("eDKmRay.ToolTipImage"), System.Drawing.Image)
        Me.eDKmRay.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmRay.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmRay.UniqueName = "3EDE73E40C964F4CACB264029842047C"
        '
        'eDKmXLine
        '
        Me.eDKmXLine.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmXLine.Image = CType(resources.GetObject("eDKmXLine.Image"), System.Drawing.Image)
        Me.eDKmXLine.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmXLine.ToolTipBody = "XLine"
        Me.eDKmXLine.ToolTipImage = CType(resources.GetObject("eDKmXLine.ToolTipImage"), System.Drawing.Image)
        Me.eDKmXLine.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmXLine.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmXLine.UniqueName = "DE2B286A078E417AC2B8123E1CF9E300"
        '
        'eDKmLine
        '
        Me.eDKmLine.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmLine.Image = CType(resources.GetObject("eDKmLine.Image"), System.Drawing.Image)
        Me.eDKmLine.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmLine.ToolTipBody = "Line"
        Me.eDKmLine.ToolTipImage = CType(resources.GetObject("eDKmLine.ToolTipImage"), System.Drawing.Image)
        Me.eDKmLine.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmLine.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmLine.UniqueName = "D76A3F7289324F86148276F6C03BCDC0"
        '
        'eDKmArea
        '
        Me.eDKmArea.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Far
        Me.eDKmArea.Image = CType(resources.GetObject("eDKmArea.Image"), System.Drawing.Image)
        Me.eDKmArea.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmArea.ToolTipBody = "Area"
        Me.eDKmArea.ToolTipImage = CType(resources.GetObject("eDKmArea.ToolTipImage"), System.Drawing.Image)
        Me.eDKmArea.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmArea.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmArea.UniqueName = "4A549003B22847198D8D78CD0CEA3E27"
        '
        'eDKmDistance
        '
        Me.eDKmDistance.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Far
        Me.eDKmDistance.Image = CType(resources.GetObject("eDKmDistance.Image"), System.Drawing.Image)
        Me.eDKmDistance.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmDistance.ToolTipBody = "Distance"
        Me.eDKmDistance.ToolTipImage = CType(resources.GetObject("eDKmDistance.ToolTipImage"), System.Drawing.Image)
        Me.eDKmDistance.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmDistance.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmDistance.UniqueName = "53536F4671CB47A4949526D6D0BFE35F"
        '
        'eDKmDimLeader
        '
        Me.eDKmDimLeader.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Far
        Me.eDKmDimLeader.Image = CType(resources.GetObject("eDKmDimLeader.Image"), System.Drawing.Image)
        Me.eDKmDimLeader.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmDimLeader.ToolTipBody = "Dimention Leader"
        Me.eDKmDimLeader.ToolTipImage = CType(resources.GetObject("eDKmDimLeader.ToolTipImage"), System.Drawing.Image)
        Me.eDKmDimLeader.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmDimLeader.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmDimLeader.UniqueName = "6619975613CC4F6E179D7C71D8E14418"
        '
        'eDKmDimAngle
        '
        Me.eDKmDimAngle.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Far
        Me.eDKmDimAngle.Image = CType(resources.GetObject("eDKmDimAngle.Image"), System.Drawing.Image)
        Me.eDKmDimAngle.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmDimAngle.ToolTipBody = "Dimention Angle"
        Me.eDKmDimAngle.ToolTipImage = CType(resources.GetObject("eDKmDimAngle.ToolTipImage"), System.Drawing.Image)
        Me.eDKmDimAngle.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmDimAngle.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmDimAngle.UniqueName = "2EF7693ED4844077E583DC6FE6E10DAE"
        '
        'eDKmDimDiameter
        '
        Me.eDKmDimDiameter.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Far
        Me.eDKmDimDiameter.Image = CType(resources.GetObject("eDKmDimDiameter.Image"), System.Drawing.Image)
        Me.eDKmDimDiameter.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmDimDiameter.ToolTipBody = "Dimention Diameter"
        Me.eDKmDimDiameter.ToolTipImage = CType(resources.GetObject("eDKmDimDiameter.ToolTipImage"), System.Drawing.Image)
        Me.eDKmDimDiameter.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmDimDiameter.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmDimDiameter.UniqueName = "747C1F46B4B94F41B38202C8E1820C5B"
        '
        'eDKmDimRad
        '
        Me.eDKmDimRad.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Far
        Me.eDKmDimRad.Image = CType(resources.GetObject("eDKmDimRad.Image"), System.Drawing.Image)
        Me.eDKmDimRad.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmDimRad.ToolTipBody = "Dimention Rad"
        Me.eDKmDimRad.ToolTipImage = CType(resources.GetObject("eDKmDimRad.ToolTipImage"), System.Drawing.Image)
        Me.eDKmDimRad.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmDimRad.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmDimRad.UniqueName = "A60F1589DED94AE2E6BC6208286B75BC"
        '
        'eDKmDimOrd
        '
        Me.eDKmDimOrd.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Far
        Me.eDKmDimOrd.Image = CType(resources.GetObject("eDKmDimOrd.Image"), System.Drawing.Image)
        Me.eDKmDimOrd.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmDimOrd.ToolTipBody = "Dimention Ord"
        Me.eDKmDimOrd.ToolTipImage = CType(resources.GetObject("eDKmDimOrd.ToolTipImage"), System.Drawing.Image)
        Me.eDKmDimOrd.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmDimOrd.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmDimOrd.UniqueName = "03AD32316508401C96A1D2F4E7B661DE"
        '
        'eDKmDimAlign
        '
        Me.eDKmDimAlign.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Far
        Me.eDKmDimAlign.Image = CType(resources.GetObject("eDKmDimAlign.Image"), System.Drawing.Image)
        Me.eDKmDimAlign.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmDimAlign.ToolTipBody = "Dimention Align"
        Me.eDKmDimAlign.ToolTipImage = CType(resources.GetObject("eDKmDimAlign.ToolTipImage"), System.Drawing.Image)
        Me.eDKmDimAlign.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmDimAlign.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmDimAlign.UniqueName = "DEF0201478FF4AFA83BA784D44A18179"
        '
        'eDKmDimLinear
        '
        Me.eDKmDimLinear.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Far
        Me.eDKmDimLinear.Image = CType(resources.GetObject("eDKmDimLinear.Image"), System.Drawing.Image)
        Me.eDKmDimLinear.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmDimLinear.ToolTipBody = "Dimention Linear"
        Me.eDKmDimLinear.ToolTipImage = CType(resources.GetObject("eDKmDimLinear.ToolTipImage"), System.Drawing.Image)
        Me.eDKmDimLinear.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmDimLinear.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmDimLinear.UniqueName = "C2F4303550814D9527824E205B3913E6"
        '
        'eDKmDimStyle
        '
        Me.eDKmDimStyle.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Far
        Me.eDKmDimStyle.Image = CType(resources.GetObject("eDKmDimStyle.Image"), System.Drawing.Image)
        Me.eDKmDimStyle.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmDimStyle.ToolTipBody = "Dimention Style"
        Me.eDKmDimStyle.ToolTipImage = CType(resources.GetObject("eDKmDimStyle.ToolTipImage"), System.Drawing.Image)
        Me.eDKmDimStyle.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmDimStyle.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmDimStyle.UniqueName = "F529B31DB91741401996E71D589BDBE5"
        '
        'eDKMSnap
        '
        Me.eDKMSnap.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.eDKMSnap.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKMSnap.Image = CType(resources.GetObject("eDKMSnap.Image"), System.Drawing.Image)
        Me.eDKMSnap.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKMSnap.Text = "Snap"
        Me.eDKMSnap.ToolTipBody = "Object Snap On/Off (Toggle-F3)"
        Me.eDKMSnap.ToolTipImage = CType(resources.GetObject("eDKMSnap.ToolTipImage"), System.Drawing.Image)
        Me.eDKMSnap.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKMSnap.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKMSnap.UniqueName = "DFA28DA70D934D9BAFBCD1F2BD855C94"
        '
        'eDKMGrid
        '
        Me.eDKMGrid.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.eDKMGrid.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKMGrid.Image = CType(resources.GetObject("eDKMGrid.Image"), System.Drawing.Image)
        Me.eDKMGrid.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKMGrid.Text = "Grid"
        Me.eDKMGrid.ToolTipBody = "Grid On/Off (Toggle)"
        Me.eDKMGrid.ToolTipImage = CType(resources.GetObject("eDKMGrid.ToolTipImage"), System.Drawing.Image)
        Me.eDKMGrid.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKMGrid.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKMGrid.UniqueName = "00188BDBB940490E96BA5AAFD789AF32"
        '
        'eDKMOrtho
        '
        Me.eDKMOrtho.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.eDKMOrtho.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKMOrtho.Image = CType(resources.GetObject("eDKMOrtho.Image"), System.Drawing.Image)
        Me.eDKMOrtho.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKMOrtho.Text = "Ortho"
        Me.eDKMOrtho.ToolTipBody = "Ortho On/Off (Toggle)"
        Me.eDKMOrtho.ToolTipImage = CType(resources.GetObject("eDKMOrtho.ToolTipImage"), System.Drawing.Image)
        Me.eDKMOrtho.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKMOrtho.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKMOrtho.UniqueName = "A4D3DBC857634AE1BEB79E1F830080B5"
        '
        'eDKMLWTB
        '
        Me.eDKMLWTB.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        Me.eDKMLWTB.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKMLWTB.Image = CType(resources.GetObject("eDKMLWTB.Image"), System.Drawing.Image)
        Me.eDKMLWTB.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKMLWTB.Text = "L.W.T"
        Me.eDKMLWTB.ToolTipBody = "Line Width Setting"
        Me.eDKMLWTB.ToolTipImage = CType(resources.GetObject("eDKMLWTB.ToolTipImage"), System.Drawing.Image)
        Me.eDKMLWTB.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKMLWTB.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKMLWTB.UniqueName = "DDE36DF7A17F4BBBE8BB93A993FCAC16"
        '
        'eDKMOsnap
        '
        Me.eDKMOsnap.ContextMenuStrip = Me.eDmObjectSnapCM
        Me.eDKMOsnap.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKMOsnap.Image = CType(resources.GetObject("eDKMOsnap.Image"), System.Drawing.Image)
        Me.eDKMOsnap.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKMOsnap.Text = "Osnap"
        Me.eDKMOsnap.ToolTipBody = "Object Snap Settings"
        Me.eDKMOsnap.ToolTipImage = CType(resources.GetObject("eDKMOsnap.ToolTipImage"), System.Drawing.Image)
        Me.eDKMOsnap.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKMOsnap.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKMOsnap.UniqueName = "A2BF318E9219422FD8BBC203DACB2179"
        '
        'eDKMPolarTrack
        '
        Me.eDKMPolarTrack.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKMPolarTrack.Image = CType(resources.GetObject("eDKMPolarTrack.Image"), System.Drawing.Image)
        Me.eDKMPolarTrack.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKMPolarTrack.Text = "Polar"
        Me.eDKMPolarTrack.ToolTipBody = "Polar Tracking Setting"
        Me.eDKMPolarTrack.ToolTipImage = CType(resources.GetObject("eDKMPolarTrack.ToolTipImage"), System.Drawing.Image)
        Me.eDKMPolarTrack.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKMPolarTrack.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKMPolarTrack.UniqueName = "5335090230AE4B18B1B6815E61D03097"
        '
        'eDKmFillet
        '
        Me.eDKmFillet.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmFillet.Image = CType(resources.GetObject("eDKmFillet.Image"), System.Drawing.Image)
        Me.eDKmFillet.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmFillet.ToolTipBody = "Fillet"
        Me.eDKmFillet.ToolTipImage = CType(resources.GetObject("eDKmFillet.ToolTipImage"), System.Drawing.Image)
        Me.eDKmFillet.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmFillet.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmFillet.UniqueName = "D4FD784F2E9C49A3D9B6BAD80B42F8BC"
        '
        'eDKmBreak
        '
        Me.eDKmBreak.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmBreak.Image = CType(resources.GetObject("eDKmBreak.Image"), System.Drawing.Image)
        Me.eDKmBreak.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmBreak.ToolTipBody = "Break"
        Me.eDKmBreak.ToolTipImage = CType(resources.GetObject("eDKmBreak.ToolTipImage"), System.Drawing.Image)
        Me.eDKmBreak.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmBreak.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmBreak.UniqueName = "92D86A91D18642C2D2B60AE181885EB4"
        '
        'eDKmStretch
        '
        Me.eDKmStretch.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmStretch.Image = CType(resources.GetObject("eDKmStretch.Image"), System.Drawing.Image)
        Me.eDKmStretch.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmStretch.ToolTipBody = "Stretch"
        Me.eDKmStretch.ToolTipImage = CType(resources.GetObject("eDKmStretch.ToolTipImage"), System.Drawing.Image)
        Me.eDKmStretch.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmStretch.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmStretch.UniqueName = "4C2C07D1E3854B97A3BF8F745E127F71"
        '
        'eDKmOffset
        '
        Me.eDKmOffset.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmOffset.Image = CType(resources.GetObject("eDKmOffset.Image"), System.Drawing.Image)
        Me.eDKmOffset.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmOffset.ToolTipBody = "Offset"
        Me.eDKmOffset.ToolTipImage = CType(resources.GetObject("eDKmOffset.ToolTipImage"), System.Drawing.Image)
        Me.eDKmOffset.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmOffset.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmOffset.UniqueName = "BB58551E559743CE4EB5E72AEAD4361E"
        '
        'eDKmExtend
        '
        Me.eDKmExtend.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmExtend.Image = CType(resources.GetObject("eDKmExtend.Image"), System.Drawing.Image)
        Me.eDKmExtend.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmExtend.ToolTipBody = "Extend"
        Me.eDKmExtend.ToolTipImage = CType(resources.GetObject("eDKmExtend.ToolTipImage"), System.Drawing.Image)
        Me.eDKmExtend.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmExtend.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmExtend.UniqueName = "520E1C15ABA5409B6988198F47F2B2B2"
        '
        'eDKmTrim
        '
        Me.eDKmTrim.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmTrim.Image = CType(resources.GetObject("eDKmTrim.Image"), System.Drawing.Image)
        Me.eDKmTrim.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmTrim.ToolTipBody = "Trim"
        Me.eDKmTrim.ToolTipImage = CType(resources.GetObject("eDKmTrim.ToolTipImage"), System.Drawing.Image)
        Me.eDKmTrim.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmTrim.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmTrim.UniqueName = "4BB238BB9BA34E307BA43D7D3678BB0C"
        '
        'eDKmJoin
        '
        Me.eDKmJoin.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmJoin.Image = CType(resources.GetObject("eDKmJoin.Image"), System.Drawing.Image)
        Me.eDKmJoin.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmJoin.ToolTipBody = "Join"
        Me.eDKmJoin.ToolTipImage = CType(resources.GetObject("eDKmJoin.ToolTipImage"), System.Drawing.Image)
        Me.eDKmJoin.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmJoin.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmJoin.UniqueName = "833D15C10E8E46CAA799942BB792C050"
        '
        'eDKmExplode
        '
        Me.eDKmExplode.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmExplode.Image = CType(resources.GetObject("eDKmExplode.Image"), System.Drawing.Image)
        Me.eDKmExplode.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmExplode.ToolTipBody = "Explode"
        Me.eDKmExplode.ToolTipImage = CType(resources.GetObject("eDKmExplode.ToolTipImage"), System.Drawing.Image)
        Me.eDKmExplode.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmExplode.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmExplode.UniqueName = "832A3AF1A1234533F1AC0A72F55DE1A2"
        '
        'eDKmMirror
        '
        Me.eDKmMirror.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmMirror.Image = CType(resources.GetObject("eDKmMirror.Image"), System.Drawing.Image)
        Me.eDKmMirror.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmMirror.ToolTipBody = "Mirror"
        Me.eDKmMirror.ToolTipImage = CType(resources.GetObject("eDKmMirror.ToolTipImage"), System.Drawing.Image)
        Me.eDKmMirror.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmMirror.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmMirror.UniqueName = "B430A573F6C0415BF3BCDA2FF125CCBD"
        '
        'eDKmScale
        '
        Me.eDKmScale.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmScale.Image = CType(resources.GetObject("eDKmScale.Image"), System.Drawing.Image)
        Me.eDKmScale.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmScale.ToolTipBody = "Scale"
        Me.eDKmScale.ToolTipImage = CType(resources.GetObject("eDKmScale.ToolTipImage"), System.Drawing.Image)
        Me.eDKmScale.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmScale.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmScale.UniqueName = "69E2D04247274143E580C753B2196330"
        '
        'eDKmCopyEnter
        '
        Me.eDKmCopyEnter.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmCopyEnter.Image = CType(resources.GetObject("eDKmCopyEnter.Image"), System.Drawing.Image)
        Me.eDKmCopyEnter.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmCopyEnter.ToolTipBody = "CopyEnter"
        Me.eDKmCopyEnter.ToolTipImage = CType(resources.GetObject("eDKmCopyEnter.ToolTipImage"), System.Drawing.Image)
        Me.eDKmCopyEnter.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmCopyEnter.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmCopyEnter.UniqueName = "5505B0CD1FE045329F97DE1B83DA2855"
        '
        'eDKmRotate
        '
        Me.eDKmRotate.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmRotate.Image = CType(resources.GetObject("eDKmRotate.Image"), System.Drawing.Image)
        Me.eDKmRotate.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmRotate.ToolTipBody = "Rotate"
        Me.eDKmRotate.ToolTipImage = CType(resources.GetObject("eDKmRotate.ToolTipImage"), System.Drawing.Image)
        Me.eDKmRotate.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmRotate.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmRotate.UniqueName = "CEFB88E026B9481937A0375933D97B0F"
        '
        'eDKmMove
        '
        Me.eDKmMove.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmMove.Image = CType(resources.GetObject("eDKmMove.Image"), System.Drawing.Image)
        Me.eDKmMove.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmMove.ToolTipBody = "Move"
        Me.eDKmMove.ToolTipImage = CType(resources.GetObject("eDKmMove.ToolTipImage"), System.Drawing.Image)
        Me.eDKmMove.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmMove.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmMove.UniqueName = "7A8AEFF243F049139B8C525106479D4E"
        '
        'eDKmErase
        '
        Me.eDKmErase.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmErase.Image = CType(resources.GetObject("eDKmErase.Image"), System.Drawing.Image)
        Me.eDKmErase.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmErase.ToolTipBody = "Erase"
        Me.eDKmErase.ToolTipImage = CType(resources.GetObject("eDKmErase.ToolTipImage"), System.Drawing.Image)
        Me.eDKmErase.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmErase.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmErase.UniqueName = "B78515C6D0654E2C988A750F376C9412"
        '
        'eDKmProperty
        '
        Me.eDKmProperty.Image = CType(resources.GetObject("eDKmProperty.Image"), System.Drawing.Image)
        Me.eDKmProperty.ToolTipBody = "Property Show/Hide (Toggle)"
        Me.eDKmProperty.ToolTipImage = CType(resources.GetObject("eDKmProperty.ToolTipImage"), System.Drawing.Image)
        Me.eDKmProperty.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmProperty.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmProperty.UniqueName = "2F028A4452E54337AD95CD169D44D057"
        '
        'eDKmExport
        '
        Me.eDKmExport.Image = CType(resources.GetObject("eDKmExport.Image"), System.Drawing.Image)
        Me.eDKmExport.ToolTipBody = "Drawing Export"
        Me.eDKmExport.ToolTipImage = CType(resources.GetObject("eDKmExport.ToolTipImage"), System.Drawing.Image)
        Me.eDKmExport.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmExport.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmExport.UniqueName = "79A403F4EDFD46B12FA78766DE941C6D"
        '
        'eDKmTitleBlock
        '
        Me.eDKmTitleBlock.ContextMenuStrip = Me.eDTitleBlockCM
        Me.eDKmTitleBlock.Image = CType(resources.GetObject("eDKmTitleBlock.Image"), System.Drawing.Image)
        Me.eDKmTitleBlock.ToolTipBody = "Insert Title Block"
        Me.eDKmTitleBlock.ToolTipImage = CType(resources.GetObject("eDKmTitleBlock.ToolTipImage"), System.Drawing.Image)
        Me.eDKmTitleBlock.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmTitleBlock.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmTitleBlock.UniqueName = "49B6E81E826E41464EA287BFE7B9715C"
        '
        'eDKmPlugIn
        '
        Me.eDKmPlugIn.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmPlugIn.Image = CType(resources.GetObject("eDKmPlugIn.Image"), System.Drawing.Image)
        Me.eDKmPlugIn.ToolTipBody = "Show Available PlugIn"
        Me.eDKmPlugIn.ToolTipImage = CType(resources.GetObject("eDKmPlugIn.ToolTipImage"), System.Drawing.Image)
        Me.eDKmPlugIn.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmPlugIn.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmPlugIn.UniqueName = "BCF1677917D440ED1EA8985BE10A3668"
        '
        'eDKmOrderObject
        '
        Me.eDKmOrderObject.ContextMenuStrip = Me.eDmOrderObjectCM
        Me.eDKmOrderObject.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmOrderObject.Image = CType(resources.GetObject("eDKmOrderObject.Image"), System.Drawing.Image)
        Me.eDKmOrderObject.ToolTipBody = "Order Object"
        Me.eDKmOrderObject.ToolTipImage = CType(resources.GetObject("eDKmOrderObject.ToolTipImage"), System.Drawing.Image)
        Me.eDKmOrderObject.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmOrderObject.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmOrderObject.UniqueName = "07486AA5A08D41C315A7718478D3F728"
        '
        'eDKmPan
        '
        Me.eDKmPan.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmPan.Image = CType(resources.GetObject("eDKmPan.Image"), System.Drawing.Image)
        Me.eDKmPan.ToolTipBody = "Pan"
        Me.eDKmPan.ToolTipImage = CType(resources.GetObject("eDKmPan.ToolTipImage"), System.Drawing.Image)
        Me.eDKmPan.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmPan.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmPan.UniqueName = "70E3E945106F40AB28857A1EE94F0073"
        '
        'eDKmReDraw
        '
        Me.eDKmReDraw.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmReDraw.Image = CType(resources.GetObject("eDKmReDraw.Image"), System.Drawing.Image)
        Me.eDKmReDraw.ToolTipBody = "ReDraw"
        Me.eDKmReDraw.ToolTipImage = CType(resources.GetObject("eDKmReDraw.ToolTipImage"), System.Drawing.Image)
        Me.eDKmReDraw.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmReDraw.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmReDraw.UniqueName = "63FBC67BE9064011B9823FC59D0DA986"
        '
        'eDKmZoomPrevious
        '
        Me.eDKmZoomPrevious.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmZoomPrevious.Image = CType(resources.GetObject("eDKmZoomPrevious.Image"), System.Drawing.Image)
        Me.eDKmZoomPrevious.ToolTipBody = "Zoom Previous"
        Me.eDKmZoomPrevious.ToolTipImage = CType(resources.GetObject("eDKmZoomPrevious.ToolTipImage"), System.Drawing.Image)
        Me.eDKmZoomPrevious.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmZoomPrevious.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmZoomPrevious.UniqueName = "0AF494BA63F645C6939F740EE6A80C51"
        '
        'eDKmZoomRectangle
        '
        Me.eDKmZoomRectangle.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmZoomRectangle.Image = CType(resources.GetObject("eDKmZoomRectangle.Image"), System.Drawing.Image)
        Me.eDKmZoomRectangle.ToolTipBody = "Zoom Rectangle"
        Me.eDKmZoomRectangle.ToolTipImage = CType(resources.GetObject("eDKmZoomRectangle.ToolTipImage"), System.Drawing.Image)
        Me.eDKmZoomRectangle.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmZoomRectangle.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmZoomRectangle.UniqueName = "6BAA8C89FEAF4D560DA76AF6B6C80572"
        '
        'eDKmZoomWindow
        '
        Me.eDKmZoomWindow.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmZoomWindow.Image = CType(resources.GetObject("eDKmZoomWindow.Image"), System.Drawing.Image)
        Me.eDKmZoomWindow.ToolTipBody = "Zoom Window"
        Me.eDKmZoomWindow.ToolTipImage = CType(resources.GetObject("eDKmZoomWindow.ToolTipImage"), System.Drawing.Image)
        Me.eDKmZoomWindow.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmZoomWindow.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmZoomWindow.UniqueName = "C1981B3E12E744CCBF854EB311ABD938"
        '
        'eDKmZoomOut
        '
        Me.eDKmZoomOut.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmZoomOut.Image = CType(resources.GetObject("eDKmZoomOut.Image"), System.Drawing.Image)
        Me.eDKmZoomOut.ToolTipBody = "Zoom Out"
        Me.eDKmZoomOut.ToolTipImage = CType(resources.GetObject("eDKmZoomOut.ToolTipImage"), System.Drawing.Image)
        Me.eDKmZoomOut.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmZoomOut.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmZoomOut.UniqueName = "29DC83AAAFBD434540A23F4BDB99B244"
        '
        'eDKmZoomIn
        '
        Me.eDKmZoomIn.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmZoomIn.Image = CType(resources.GetObject("eDKmZoomIn.Image"), System.Drawing.Image)
        Me.eDKmZoomIn.ToolTipBody = "Zoom In"
        Me.eDKmZoomIn.ToolTipImage = CType(resources.GetObject("eDKmZoomIn.ToolTipImage"), System.Drawing.Image)
        Me.eDKmZoomIn.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmZoomIn.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmZoomIn.UniqueName = "ACCE2F85E9A14FF0868B83D4420DC69C"
        '
        'eDKmZoomAll
        '
        Me.eDKmZoomAll.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmZoomAll.Image = CType(resources.GetObject("eDKmZoomAll.Image"), System.Drawing.Image)
        Me.eDKmZoomAll.ToolTipBody = "ZoomAll"
        Me.eDKmZoomAll.ToolTipImage = CType(resources.GetObject("eDKmZoomAll.ToolTipImage"), System.Drawing.Image)
        Me.eDKmZoomAll.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmZoomAll.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmZoomAll.UniqueName = "415092F358ED4D0E3B95D5F2D44F91A3"
        '
        'eDKmDrgParameter
        '
        Me.eDKmDrgParameter.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmDrgParameter.Image = CType(resources.GetObject("eDKmDrgParameter.Image"), System.Drawing.Image)
        Me.eDKmDrgParameter.ToolTipBody = "Drawing Settings"
        Me.eDKmDrgParameter.ToolTipImage = CType(resources.GetObject("eDKmDrgParameter.ToolTipImage"), System.Drawing.Image)
        Me.eDKmDrgParameter.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmDrgParameter.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmDrgParameter.UniqueName = "CE18AD995C3E409F92BF3BF034EAF589"
        '
        'eDKmOptions
        '
        Me.eDKmOptions.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmOptions.Image = CType(resources.GetObject("eDKmOptions.Image"), System.Drawing.Image)
        Me.eDKmOptions.ToolTipBody = "Options"
        Me.eDKmOptions.ToolTipImage = CType(resources.GetObject("eDKmOptions.ToolTipImage"), System.Drawing.Image)
        Me.eDKmOptions.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmOptions.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmOptions.UniqueName = "4ED6B4E4A5BC4BFD009E157DBB7D0A4C"
        '
        'eDKmImages
        '
        Me.eDKmImages.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmImages.Image = CType(resources.GetObject("eDKmImages.Image"), System.Drawing.Image)
        Me.eDKmImages.ToolTipBody = "Images"
        Me.eDKmImages.ToolTipImage = CType(resources.GetObject("eDKmImages.ToolTipImage"), System.Drawing.Image)
        Me.eDKmImages.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmImages.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmImages.UniqueName = "493EC297D04040966993C9B3D47BF5D3"
        '
        'eDKmLayouts
        '
        Me.eDKmLayouts.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmLayouts.Image = CType(resources.GetObject("eDKmLayouts.Image"), System.Drawing.Image)
        Me.eDKmLayouts.ToolTipBody = "Layouts"
        Me.eDKmLayouts.ToolTipImage = CType(resources.GetObject("eDKmLayouts.ToolTipImage"), System.Drawing.Image)
        Me.eDKmLayouts.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmLayouts.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmLayouts.UniqueName = "64E99FD12EFC403B9E83B8454A960779"
        '
        'eDKmPointStyle
        '
        Me.eDKmPointStyle.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmPointStyle.Image = CType(resources.GetObject("eDKmPointStyle.Image"), System.Drawing.Image)
        Me.eDKmPointStyle.ToolTipBody = "Point Style"
        Me.eDKmPointStyle.ToolTipImage = CType(resources.GetObject("eDKmPointStyle.ToolTipImage"), System.Drawing.Image)
        Me.eDKmPointStyle.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmPointStyle.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmPointStyle.UniqueName = "B31DBF654FEC4454C6B2B5F2C2026E91"
        '
        'eDKmTextStyle
        '
        Me.eDKmTextStyle.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmTextStyle.Image = CType(resources.GetObject("eDKmTextStyle.Image"), System.Drawing.Image)
        Me.eDKmTextStyle.ToolTipBody = "Text Style"
        Me.eDKmTextStyle.ToolTipImage = CType(resources.GetObject("eDKmTextStyle.ToolTipImage"), System.Drawing.Image)
        Me.eDKmTextStyle.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmTextStyle.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmTextStyle.UniqueName = "BEBD08A3F64640FF698FA4D6BBCD6CCF"
        '
        'eDKmBlock
        '
        Me.eDKmBlock.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmBlock.Image = CType(resources.GetObject("eDKmBlock.Image"), System.Drawing.Image)
        Me.eDKmBlock.ToolTipBody = "Blocks"
        Me.eDKmBlock.ToolTipImage = CType(resources.GetObject("eDKmBlock.ToolTipImage"), System.Drawing.Image)
        Me.eDKmBlock.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmBlock.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmBlock.UniqueName = "6B40C0AE84494CB7E2B54575E4F45FEE"
        '
        'eDKmColors
        '
        Me.eDKmColors.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmColors.Image = CType(resources.GetObject("eDKmColors.Image"), System.Drawing.Image)
        Me.eDKmColors.ToolTipBody = "Colors"
        Me.eDKmColors.ToolTipImage = CType(resources.GetObject("eDKmColors.ToolTipImage"), System.Drawing.Image)
        Me.eDKmColors.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmColors.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmColors.UniqueName = "5A068A3E14234F8F8E966514C31FBD16"
        '
        'eDKmLineTypes
        '
        Me.eDKmLineTypes.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmLineTypes.Image = CType(resources.GetObject("eDKmLineTypes.Image"), System.Drawing.Image)
        Me.eDKmLineTypes.ToolTipBody = "Line Types"
        Me.eDKmLineTypes.ToolTipImage = CType(resources.GetObject("eDKmLineTypes.ToolTipImage"), System.Drawing.Image)
        Me.eDKmLineTypes.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmLineTypes.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmLineTypes.UniqueName = "C70925F35B8148FFE0A31AD3288F9635"
        '
        'eDKmLayers
        '
        Me.eDKmLayers.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmLayers.Image = CType(resources.GetObject("eDKmLayers.Image"), System.Drawing.Image)
        Me.eDKmLayers.ToolTipBody = "Layers"
        Me.eDKmLayers.ToolTipImage = CType(resources.GetObject("eDKmLayers.ToolTipImage"), System.Drawing.Image)
        Me.eDKmLayers.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmLayers.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmLayers.UniqueName = "87EF577E99D24A0BDBB59237E0BC4122"
        '
        'eDKmDelete
        '
        Me.eDKmDelete.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmDelete.Image = CType(resources.GetObject("eDKmDelete.Image"), System.Drawing.Image)
        Me.eDKmDelete.ToolTipBody = "Delete"
        Me.eDKmDelete.ToolTipImage = CType(resources.GetObject("eDKmDelete.ToolTipImage"), System.Drawing.Image)
        Me.eDKmDelete.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmDelete.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmDelete.UniqueName = "0938A811BFAD41BAE2AA125E14BE90D8"
        '
        'eDKmPaste
        '
        Me.eDKmPaste.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmPaste.Image = CType(resources.GetObject("eDKmPaste.Image"), System.Drawing.Image)
        Me.eDKmPaste.ToolTipBody = "Paste"
        Me.eDKmPaste.ToolTipImage = CType(resources.GetObject("eDKmPaste.ToolTipImage"), System.Drawing.Image)
        Me.eDKmPaste.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmPaste.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmPaste.UniqueName = "00256090F1FE434D8C947F3E0542FDA1"
        '
        'eDKmCopy
        '
        Me.eDKmCopy.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmCopy.Image = CType(resources.GetObject("eDKmCopy.Image"), System.Drawing.Image)
        Me.eDKmCopy.ToolTipBody = "Copy"
        Me.eDKmCopy.ToolTipImage = CType(resources.GetObject("eDKmCopy.ToolTipImage"), System.Drawing.Image)
        Me.eDKmCopy.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmCopy.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmCopy.UniqueName = "EC757A530A21483FF68A3A6ABFF60A4B"
        '
        'eDKmCut
        '
        Me.eDKmCut.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmCut.Image = CType(resources.GetObject("eDKmCut.Image"), System.Drawing.Image)
        Me.eDKmCut.ToolTipBody = "Cut"
        Me.eDKmCut.ToolTipImage = CType(resources.GetObject("eDKmCut.ToolTipImage"), System.Drawing.Image)
        Me.eDKmCut.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmCut.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmCut.UniqueName = "92A1C308969D46374CB1B12CA02B0606"
        '
        'eDKmReDo
        '
        Me.eDKmReDo.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmReDo.Image = CType(resources.GetObject("eDKmReDo.Image"), System.Drawing.Image)
        Me.eDKmReDo.ToolTipBody = "ReDo"
        Me.eDKmReDo.ToolTipImage = CType(resources.GetObject("eDKmReDo.ToolTipImage"), System.Drawing.Image)
        Me.eDKmReDo.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmReDo.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmReDo.UniqueName = "B475E193EF52469350A7FEBC194CB636"
        '
        'eDKmUnDo
        '
        Me.eDKmUnDo.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmUnDo.Image = CType(resources.GetObject("eDKmUnDo.Image"), System.Drawing.Image)
        Me.eDKmUnDo.ToolTipBody = "UnDo"
        Me.eDKmUnDo.ToolTipImage = CType(resources.GetObject("eDKmUnDo.ToolTipImage"), System.Drawing.Image)
        Me.eDKmUnDo.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmUnDo.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmUnDo.UniqueName = "02970D0995564E4C99AA8954A145400C"
        '
        'eDKmPrint
        '
        Me.eDKmPrint.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmPrint.Image = CType(resources.GetObject("eDKmPrint.Image"), System.Drawing.Image)
        Me.eDKmPrint.ToolTipBody = "Print"
        Me.eDKmPrint.ToolTipImage = CType(resources.GetObject("eDKmPrint.ToolTipImage"), System.Drawing.Image)
        Me.eDKmPrint.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmPrint.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmPrint.UniqueName = "3956137F490C44619B9B76D05DA2F4EE"
        '
        'eDKmSaveAs
        '
        Me.eDKmSaveAs.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmSaveAs.Image = CType(resources.GetObject("eDKmSaveAs.Image"), System.Drawing.Image)
        Me.eDKmSaveAs.ToolTipBody = "SaveAs"
        Me.eDKmSaveAs.ToolTipImage = CType(resources.GetObject("eDKmSaveAs.ToolTipImage"), System.Drawing.Image)
        Me.eDKmSaveAs.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmSaveAs.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmSaveAs.UniqueName = "30F3BDF3F6C44F1FAD91BB5D7AA1F642"
        '
        'eDKmSave
        '
        Me.eDKmSave.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmSave.Image = CType(resources.GetObject("eDKmSave.Image"), System.Drawing.Image)
        Me.eDKmSave.ToolTipBody = "Save PanelGA"
        Me.eDKmSave.ToolTipImage = CType(resources.GetObject("eDKmSave.ToolTipImage"), System.Drawing.Image)
        Me.eDKmSave.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmSave.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmSave.UniqueName = "A5E2E3FE79084970319AB67FDE08DD66"
        '
        'eDKmOpen
        '
        Me.eDKmOpen.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmOpen.Image = CType(resources.GetObject("eDKmOpen.Image"), System.Drawing.Image)
        Me.eDKmOpen.Orientation = ComponentFactory.Krypton.Toolkit.PaletteButtonOrientation.FixedTop
        Me.eDKmOpen.ToolTipBody = "Open PanelGA"
        Me.eDKmOpen.ToolTipImage = CType(resources.GetObject("eDKmOpen.ToolTipImage"), System.Drawing.Image)
        Me.eDKmOpen.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmOpen.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmOpen.UniqueName = "F979617A411A4F13BB8F231E6057B0E4"
        '
        'eDKmNewTemplate
        '
        Me.eDKmNewTemplate.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmNewTemplate.Image = CType(resources.GetObject("eDKmNewTemplate.Image"), System.Drawing.Image)
        Me.eDKmNewTemplate.ToolTipBody = "New Template"
        Me.eDKmNewTemplate.ToolTipImage = CType(resources.GetObject("eDKmNewTemplate.ToolTipImage"), System.Drawing.Image)
        Me.eDKmNewTemplate.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmNewTemplate.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmNewTemplate.UniqueName = "4F37DBBB632F41028C91C00A832B7CEB"
        '
        'eDKmNew
        '
        Me.eDKmNew.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmNew.Image = CType(resources.GetObject("eDKmNew.Image"), System.Drawing.Image)
        Me.eDKmNew.ToolTipBody = "New PanelGA"
        Me.eDKmNew.ToolTipImage = CType(resources.GetObject("eDKmNew.ToolTipImage"), System.Drawing.Image)
        Me.eDKmNew.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmNew.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmNew.UniqueName = "E5CBE2DEB5A54BB5F8938C77435751D4"
        '
        'eDKmImport
        '
        Me.eDKmImport.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.eDKmImport.Image = CType(resources.GetObject("eDKmImport.Image"), System.Drawing.Image)
        Me.eDKmImport.ToolTipBody = "Import From Other Drawing"
        Me.eDKmImport.ToolTipImage = CType(resources.GetObject("eDKmImport.ToolTipImage"), System.Drawing.Image)
        Me.eDKmImport.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.SuperTip
        Me.eDKmImport.ToolTipTitle = "dradaRio - PanelGA"
        Me.eDKmImport.UniqueName = "D8499DCCEF2C4FB063A01AA26BA9A711"
        '
        'eDA2TITLEBLOCKTM
        '
        Me.eDA2TITLEBLOCKTM.Image = CType(resources.GetObject("eDA2TITLEBLOCKTM.Image"), System.Drawing.Image)
        Me.eDA2TITLEBLOCKTM.Name = "eDA2TITLEBLOCKTM"
        Me.eDA2TITLEBLOCKTM.Size = New System.Drawing.Size(158, 22)
        Me.eDA2TITLEBLOCKTM.Text = "A2 TITLE BLOCK"
        '
        'eDA3TITLEBLOCKTM
        '
        Me.eDA3TITLEBLOCKTM.Image = CType(resources.GetObject("eDA3TITLEBLOCKTM.Image"), System.Drawing.Image)
        Me.eDA3TITLEBLOCKTM.Name = "eDA3TITLEBLOCKTM"
        Me.eDA3TITLEBLOCKTM.Size = New System.Drawing.Size(158, 22)
        Me.eDA3TITLEBLOCKTM.Text = "A3 TITLE BLOCK"
        '
        'eDA4TITLEBLOCKTM
        '
        Me.eDA4TITLEBLOCKTM.Image = CType(resources.GetObject("eDA4TITLEBLOCKTM.Image"), System.Drawing.Image)
        Me.eDA4TITLEBLOCKTM.Name = "eDA4TITLEBLOCKTM"
        Me.eDA4TITLEBLOCKTM.Size = New System.Drawing.Size(158, 22)
        Me.eDA4TITLEBLOCKTM.Text = "A4 TITLE BLOCK"
        '
        'AboveTM
        '
        Me.AboveTM.Image = CType(resources.GetObject("AboveTM.Image"), System.Drawing.Image)
        Me.AboveTM.Name = "AboveTM"
        Me.AboveTM.Size = New System.Drawing.Size(108, 22)
        Me.AboveTM.Text = "Above"
        '
        'BackTM
        '
        Me.BackTM.Image = CType(resources.GetObject("BackTM.Image"), System.Drawing.Image)
        Me.BackTM.Name = "BackTM"
        Me.BackTM.Size = New System.Drawing.Size(108, 22)
        Me.BackTM.Text = "Back"
        '
        'FrontTM
        '
        Me.FrontTM.Image = CType(resources.GetObject("FrontTM.Image"), System.Drawing.Image)
        Me.FrontTM.Name = "FrontTM"
        Me.FrontTM.Size = New System.Drawing.Size(108, 22)
        Me.FrontTM.Text = "Front"
        '
        'UnderTM
        '
        Me.UnderTM.Image = CType(resources.GetObject("UnderTM.Image"), System.Drawing.Image)
        Me.UnderTM.Name = "UnderTM"
        Me.UnderTM.Size = New System.Drawing.Size(108, 22)
        Me.UnderTM.Text = "Under"
        '
        'AllPointTM
        '
        Me.AllPointTM.Image = CType(resources.GetObject("AllPointTM.Image"), System.Drawing.Image)
        Me.AllPointTM.Name = "AllPointTM"
        Me.AllPointTM.Size = New System.Drawing.Size(191, 22)
        Me.AllPointTM.Text = "All Point"
        '
        'SnapToEndPointsTM
        '
        Me.SnapToEndPointsTM.Image = CType(resources.GetObject("SnapToEndPointsTM.Image"), System.Drawing.Image)
        Me.SnapToEndPointsTM.Name = "SnapToEndPointsTM"
        Me.SnapToEndPointsTM.Size = New System.Drawing.Size(191, 22)
        Me.SnapToEndPointsTM.Text = "Snap To End Points"
        '
        'SnapToMiddlePointTM
        '
        Me.SnapToMiddlePointTM.Image = CType(resources.GetObject("SnapToMiddlePointTM.Image"), System.Drawing.Image)
        Me.SnapToMiddlePointTM.Name = "SnapToMiddlePointTM"
        Me.SnapToMiddlePointTM.Size = New System.Drawing.Size(191, 22)
        Me.SnapToMiddlePointTM.Text = "Snap To Middle Point"
        '
        'SnapToCenterPointTM
        '
        Me.SnapToCenterPointTM.Image = CType(resources.GetObject("SnapToCenterPointTM.Image"), System.Drawing.Image)
        Me.SnapToCenterPointTM.Name = "SnapToCenterPointTM"
        Me.SnapToCenterPointTM.Size = New System.Drawing.Size(191, 22)
        Me.SnapToCenterPointTM.Text = "Snap To Center Point"
        '
        'SnapToNodeTM
        '
        Me.SnapToNodeTM.Image = CType(resources.GetObject("SnapToNodeTM.Image"), System.Drawing.Image)
        Me.SnapToNodeTM.Name = "SnapToNodeTM"
        Me.SnapToNodeTM.Size = New System.Drawing.Size(191, 22)
        Me.SnapToNodeTM.Text = "Snap To Node"
        '
        'SnapToQuadrantTM
        '
        Me.SnapToQuadrantTM.Image = CType(resources.GetObject("SnapToQuadrantTM.Image"), System.Drawing.Image)
        Me.SnapToQuadrantTM.Name = "SnapToQuadrantTM"
        Me.SnapToQuadrantTM.Size = New System.Drawing.Size(191, 22)
        Me.SnapToQuadrantTM.Text = "Snap To Quadrant"
        '
        'SnapToInterSectionTM
        '
        Me.SnapToInterSectionTM.Image = CType(resources.GetObject("SnapToInterSectionTM.Image"), System.Drawing.Image)
        Me.SnapToInterSectionTM.Name = "SnapToInterSectionTM"
        Me.SnapToInterSectionTM.Size = New System.Drawing.Size(191, 22)
        Me.SnapToInterSectionTM.Text = "Snap To InterSection"
        '
        'SnapToInsertionTM
        '
        Me.SnapToInsertionTM.Image = CType(resources.GetObject("SnapToInsertionTM.Image"), System.Drawing.Image)
        Me.SnapToInsertionTM.Name = "SnapToInsertionTM"
        Me.SnapToInsertionTM.Size = New System.Drawing.Size(191, 22)
        Me.SnapToInsertionTM.Text = "Snap To Insertion"
        '
        'SnapToPerpendicularTM
        '
        Me.SnapToPerpendicularTM.Image = CType(resources.GetObject("SnapToPerpendicularTM.Image"), System.Drawing.Image)
        Me.SnapToPerpendicularTM.Name = "SnapToPerpendicularTM"
        Me.SnapToPerpendicularTM.Size = New System.Drawing.Size(191, 22)
        Me.SnapToPerpendicularTM.Text = "Snap To Perpendicular"
        '
        'SnapToTangentTM
        '
        Me.SnapToTangentTM.Image = CType(resources.GetObject("SnapToTangentTM.Image"), System.Drawing.Image)
        Me.SnapToTangentTM.Name = "SnapToTangentTM"
        Me.SnapToTangentTM.Size = New System.Drawing.Size(191, 22)
        Me.SnapToTangentTM.Text = "Snap To Tangent"
        '
        'SnapToNearerTM
        '
        Me.SnapToNearerTM.Image = CType(resources.GetObject("SnapToNearerTM.Image"), System.Drawing.Image)
        Me.SnapToNearerTM.Name = "SnapToNearerTM"
        Me.SnapToNearerTM.Size = New System.Drawing.Size(191, 22)
        Me.SnapToNearerTM.Text = "Snap To Nearer"
        '
        'SettingTM
        '
        Me.SettingTM.Image = CType(resources.GetObject("SettingTM.Image"), System.Drawing.Image)
        Me.SettingTM.Name = "SettingTM"
        Me.SettingTM.Size = New System.Drawing.Size(191, 22)
        Me.SettingTM.Text = "Setting"
        '
        'CancelSnapTM
        '
        Me.CancelSnapTM.Image = CType(resources.GetObject("CancelSnapTM.Image"), System.Drawing.Image)
        Me.CancelSnapTM.Name = "CancelSnapTM"
        Me.CancelSnapTM.Size = New System.Drawing.Size(191, 22)
        Me.CancelSnapTM.Text = "Cancel Snap"
        '
        'SingleRowTM
        '
        Me.SingleRowTM.Image = CType(resources.GetObject("SingleRowTM.Image"), System.Drawing.Image)
        Me.SingleRowTM.Name = "SingleRowTM"
        Me.SingleRowTM.Size = New System.Drawing.Size(136, 22)
        Me.SingleRowTM.Text = "Single Row"
        '
        'MultiRowTM
        '
        Me.MultiRowTM.Image = CType(resources.GetObject("MultiRowTM.Image"), System.Drawing.Image)
        Me.MultiRowTM.Name = "MultiRowTM"
        Me.MultiRowTM.Size = New System.Drawing.Size(136, 22)
        Me.MultiRowTM.Text = "Multi Row"
        '
        'ArchedTextTM
        '
        Me.ArchedTextTM.Image = CType(resources.GetObject("ArchedTextTM.Image"), System.Drawing.Image)
        Me.ArchedTextTM.Name = "ArchedTextTM"
        Me.ArchedTextTM.Size = New System.Drawing.Size(136, 22)
        Me.ArchedTextTM.Text = "Arched Text"
        '
        'CenterTM
        '
        Me.CenterTM.Image = CType(resources.GetObject("CenterTM.Image"), System.Drawing.Image)
        Me.CenterTM.Name = "CenterTM"
        Me.CenterTM.Size = New System.Drawing.Size(145, 22)
        Me.CenterTM.Text = "Center"
        '
        'AxisEndTM
        '
        Me.AxisEndTM.Image = CType(resources.GetObject("AxisEndTM.Image"), System.Drawing.Image)
        Me.AxisEndTM.Name = "AxisEndTM"
        Me.AxisEndTM.Size = New System.Drawing.Size(145, 22)
        Me.AxisEndTM.Text = "Axis, End"
        '
        'ByRectangleTM
        '
        Me.ByRectangleTM.Image = CType(resources.GetObject("ByRectangleTM.Image"), System.Drawing.Image)
        Me.ByRectangleTM.Name = "ByRectangleTM"
        Me.ByRectangleTM.Size = New System.Drawing.Size(145, 22)
        Me.ByRectangleTM.Text = "By Rectangle"
        '
        'CenterRadiusTM
        '
        Me.CenterRadiusTM.Image = CType(resources.GetObject("CenterRadiusTM.Image"), System.Drawing.Image)
        Me.CenterRadiusTM.Name = "CenterRadiusTM"
        Me.CenterRadiusTM.Size = New System.Drawing.Size(150, 22)
        Me.CenterRadiusTM.Text = "Center, Radius"
        '
        'Point2TM
        '
        Me.Point2TM.Image = CType(resources.GetObject("Point2TM.Image"), System.Drawing.Image)
        Me.Point2TM.Name = "Point2TM"
        Me.Point2TM.Size = New System.Drawing.Size(150, 22)
        Me.Point2TM.Text = "2 Point"
        '
        'Point3TM
        '
        Me.Point3TM.Image = CType(resources.GetObject("Point3TM.Image"), System.Drawing.Image)
        Me.Point3TM.Name = "Point3TM"
        Me.Point3TM.Size = New System.Drawing.Size(150, 22)
        Me.Point3TM.Text = "3 Point"
        '
        'PointArc3TM
        '
        Me.PointArc3TM.Image = CType(resources.GetObject("PointArc3TM.Image"), System.Drawing.Image)
        Me.PointArc3TM.Name = "PointArc3TM"
        Me.PointArc3TM.Size = New System.Drawing.Size(182, 22)
        Me.PointArc3TM.Text = "3 Point"
        '
        'StartCenterEndTM
        '
        Me.StartCenterEndTM.Image = CType(resources.GetObject("StartCenterEndTM.Image"), System.Drawing.Image)
        Me.StartCenterEndTM.Name = "StartCenterEndTM"
        Me.StartCenterEndTM.Size = New System.Drawing.Size(182, 22)
        Me.StartCenterEndTM.Text = "Start, Center, End"
        '
        'StartCenterAngleTM
        '
        Me.StartCenterAngleTM.Image = CType(resources.GetObject("StartCenterAngleTM.Image"), System.Drawing.Image)
        Me.StartCenterAngleTM.Name = "StartCenterAngleTM"
        Me.StartCenterAngleTM.Size = New System.Drawing.Size(182, 22)
        Me.StartCenterAngleTM.Text = "Start, Center, Angle"
        '
        'StartCenterLengthTM
        '
        Me.StartCenterLengthTM.Image = CType(resources.GetObject("StartCenterLengthTM.Image"), System.Drawing.Image)
        Me.StartCenterLengthTM.Name = "StartCenterLengthTM"
        Me.StartCenterLengthTM.Size = New System.Drawing.Size(182, 22)
        Me.StartCenterLengthTM.Text = "Start, Center, Length"
        '
        'StartEndAngleTM
        '
        Me.StartEndAngleTM.Image = CType(resources.GetObject("StartEndAngleTM.Image"), System.Drawing.Image)
        Me.StartEndAngleTM.Name = "StartEndAngleTM"
        Me.StartEndAngleTM.Size = New System.Drawing.Size(182, 22)
        Me.StartEndAngleTM.Text = "Start, End, Angle"
        '
        'StartEndDirectionTM
        '
        Me.StartEndDirectionTM.Image = CType(resources.GetObject("StartEndDirectionTM.Image"), System.Drawing.Image)
        Me.StartEndDirectionTM.Name = "StartEndDirectionTM"
        Me.StartEndDirectionTM.Size = New System.Drawing.Size(182, 22)
        Me.StartEndDirectionTM.Text = "Start, End, Direction"
        '
        'StartEndRadiusTM
        '
        Me.StartEndRadiusTM.Image = CType(resources.GetObject("StartEndRadiusTM.Image"), System.Drawing.Image)
        Me.StartEndRadiusTM.Name = "StartEndRadiusTM"
        Me.StartEndRadiusTM.Size = New System.Drawing.Size(182, 22)
        Me.StartEndRadiusTM.Text = "Start, End, Radius"
        '
        'CenterStartEndTM
        '
        Me.CenterStartEndTM.Image = CType(resources.GetObject("CenterStartEndTM.Image"), System.Drawing.Image)
        Me.CenterStartEndTM.Name = "CenterStartEndTM"
        Me.CenterStartEndTM.Size = New System.Drawing.Size(182, 22)
        Me.CenterStartEndTM.Text = "Center, Start, End"
        '
        'CenterStartAngleTM
        '
        Me.CenterStartAngleTM.Image = CType(resources.GetObject("CenterStartAngleTM.Image"), System.Drawing.Image)
        Me.CenterStartAngleTM.Name = "CenterStartAngleTM"
        Me.CenterStartAngleTM.Size = New System.Drawing.Size(182, 22)
        Me.CenterStartAngleTM.Text = "Center, Start, Angle"
        '
        'CenterStartLengthTM
        '
        Me.CenterStartLengthTM.Image = CType(resources.GetObject("CenterStartLengthTM.Image"), System.Drawing.Image)
        Me.CenterStartLengthTM.Name = "CenterStartLengthTM"
        Me.CenterStartLengthTM.Size = New System.Drawing.Size(182, 22)
        Me.CenterStartLengthTM.Text = "Center, Start, Length"
        '
        'ContinuousTM
        '
        Me.ContinuousTM.Image = CType(resources.GetObject("ContinuousTM.Image"), System.Drawing.Image)
        Me.ContinuousTM.Name = "ContinuousTM"
        Me.ContinuousTM.Size = New System.Drawing.Size(182, 22)
        Me.ContinuousTM.Text = "Continuous"
        '
        'PointRect2TM
        '
        Me.PointRect2TM.Image = CType(resources.GetObject("PointRect2TM.Image"), System.Drawing.Image)
        Me.PointRect2TM.Name = "PointRect2TM"
        Me.PointRect2TM.Size = New System.Drawing.Size(172, 22)
        Me.PointRect2TM.Text = "2 Point"
        '
        'PointRect3TM
        '
        Me.PointRect3TM.Image = CType(resources.GetObject("PointRect3TM.Image"), System.Drawing.Image)
        Me.PointRect3TM.Name = "PointRect3TM"
        Me.PointRect3TM.Size = New System.Drawing.Size(172, 22)
        Me.PointRect3TM.Text = "3 Point"
        '
        'CenterSizeAngleTM
        '
        Me.CenterSizeAngleTM.Image = CType(resources.GetObject("CenterSizeAngleTM.Image"), System.Drawing.Image)
        Me.CenterSizeAngleTM.Name = "CenterSizeAngleTM"
        Me.CenterSizeAngleTM.Size = New System.Drawing.Size(172, 22)
        Me.CenterSizeAngleTM.Text = "Center, Size, Angle"
        '
        'eDTSMAdd
        '
        Me.eDTSMAdd.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDTSMAdd.Image = CType(resources.GetObject("eDTSMAdd.Image"), System.Drawing.Image)
        Me.eDTSMAdd.Name = "eDTSMAdd"
        Me.eDTSMAdd.ShowShortcutKeys = False
        Me.eDTSMAdd.Size = New System.Drawing.Size(90, 22)
        Me.eDTSMAdd.Text = "&Add"
        '
        'eDDeleteFeederTM
        '
        Me.eDDeleteFeederTM.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDDeleteFeederTM.Image = CType(resources.GetObject("eDDeleteFeederTM.Image"), System.Drawing.Image)
        Me.eDDeleteFeederTM.Name = "eDDeleteFeederTM"
        Me.eDDeleteFeederTM.ShowShortcutKeys = False
        Me.eDDeleteFeederTM.Size = New System.Drawing.Size(104, 22)
        Me.eDDeleteFeederTM.Text = "&Delete"
        '
        'eDDrgPad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.eDPanelDRGPAD)
        Me.Controls.Add(Me.eDPropertyWindow)
        Me.Controls.Add(Me.eDCommandT)
        Me.Controls.Add(Me.eDCommandDescriT)
        Me.Controls.Add(Me.eDKBarLeft)
        Me.Controls.Add(Me.eDKBarBottom)
        Me.Controls.Add(Me.eDKBarRight)
        Me.Controls.Add(Me.eDKBarTop)
        Me.Name = "eDDrgPad"
        Me.Size = New System.Drawing.Size(1049, 543)
        Me.eDTitleBlockCM.ResumeLayout(False)
        Me.eDmOrderObjectCM.ResumeLayout(False)
        Me.eDmObjectSnapCM.ResumeLayout(False)
        Me.eDmTextCM.ResumeLayout(False)
        Me.eDmEllipseCM.ResumeLayout(False)
        Me.eDmCircleCM.ResumeLayout(False)
        Me.eDmArcCM.ResumeLayout(False)
        Me.eDmRectangleCM.ResumeLayout(False)
        Me.eDAddPopUpMenu.ResumeLayout(False)
        Me.eDDeletePopUpMenu.ResumeLayout(False)
        CType(Me.eDPropertyWindow.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDPropertyWindow.Panel.ResumeLayout(False)
        CType(Me.eDPropertyWindow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDPropertyWindow.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
