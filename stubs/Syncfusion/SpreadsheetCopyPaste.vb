' Stand-in for Syncfusion Essential Studio: the spreadsheet's copy-paste settings, as the designer sets them.
Namespace Syncfusion.Windows.Forms.Spreadsheet
    Public Enum PasteOptions
        None
    End Enum

    Public Class SpreadsheetCopyPaste
        Public Property AllowPasteOptionPopup As Boolean
        Public Property DefaultPasteOption As PasteOptions
    End Class
End Namespace
