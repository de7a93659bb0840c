Imports ComponentFactory.Krypton.Toolkit
Imports DevComponents.DotNetBar
Partial Class eDrawingPad
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents eDKBarBottom As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents eDKmArea As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmDistance As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmDimLeader As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmDimAngle As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmDimDiameter As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmDimRad As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmDimOrd As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmDimAlign As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmDimLinear As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmDimStyle As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Public WithEvents eDKMSnap As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Public WithEvents eDKMOrtho As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Public WithEvents eDKMGrid As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKMOsnap As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Public WithEvents eDKMLWTB As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKBarLeft As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents eDKmHatch As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmText As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmPoint As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmEllipse As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmCircle As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmArc As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmRectangle As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmSPline As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmPolygon As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmPLine As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmRay As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmXLine As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmLine As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Private WithEvents eDPanelDRGPAD As DevComponents.DotNetBar.PanelEx
    Friend WithEvents eDCommandT As System.Windows.Forms.TextBox
    Friend WithEvents eDCommandDescriT As System.Windows.Forms.RichTextBox
    Friend WithEvents eDmEllipseCM As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CenterTM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AxisEndTM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByRectangleTM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents eDmArcCM As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PointArc3TM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartCenterEndTM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartCenterAngleTM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartCenterLengthTM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartEndAngleTM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartEndDirectionTM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartEndRadiusTM As System.Windows.Forms.ToolStripMenuItem
End Class
