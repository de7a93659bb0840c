' Stand-in for Krypton Toolkit: TaskDialogButtons, the common buttons of a KryptonTaskDialog.
Namespace ComponentFactory.Krypton.Toolkit
    <Flags>
    Public Enum TaskDialogButtons
        None = 0
        OK = 1
        Yes = 2
        No = 4
        Cancel = 8
        Retry = 16
        Close = 32
    End Enum
End Namespace
