' Stand-in for Syncfusion Essential Studio: the spreadsheet's formula range selection settings, as the designer sets them.
Namespace Syncfusion.Windows.Forms.Spreadsheet
    Public Class FormulaRangeSelectionController
        Public Property AllowMouseSelection As Boolean
        Public Property AllowSelectionOnEditing As Boolean
    End Class
End Namespace
