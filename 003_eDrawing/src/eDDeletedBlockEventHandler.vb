''' <summary>The handler of eDrawingPad's eDDeletedBlock event; the block's name is in eDDeletedBlockName.</summary>
Public Delegate Sub eDDeletedBlockEventHandler()
