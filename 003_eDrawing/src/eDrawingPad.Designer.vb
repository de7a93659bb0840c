Partial Class eDrawingPad
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents eDKBarTop As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents eDKmExport As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmTitleBlock As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmOrderObject As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmPan As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmZoomPrevious As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmZoomRectangle As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmZoomWindow As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmZoomOut As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmZoomIn As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmZoomAll As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmReDraw As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmOptions As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmImages As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmLayouts As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmLineTypes As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmLayers As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmDelete As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmPaste As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmCopy As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmCut As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmReDo As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmUnDo As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmPrint As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmSaveAs As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmSave As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmOpen As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmNewTemplate As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmNew As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKBarRight As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents eDKmFillet As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmBreak As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmStretch As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmOffset As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmExtend As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmTrim As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmJoin As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmExplode As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmMirror As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmScale As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmCopyEnter As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmRotate As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmMove As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDKmErase As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
End Class
