' Stand-in for DevComponents DotNetBar DataGridViewX: a DataGridView. Mono's grid makes no column
' for a byte-array (picture) field when it generates columns from its data source; .NET makes an
' image column there, in field order, and so does this grid after each change of data source.
' Mono also makes the bound columns anew on each change, where .NET keeps each column that the
' new source still has, with its Visible setting: this grid keeps that setting by column name.
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar.Controls
    Public Class DataGridViewX
        Inherits DataGridView

        Private Shared ReadOnly ePictureColumnTag As New Object
        Private ReadOnly eRemovedVisible As New Dictionary(Of String, Boolean)

        Protected Overrides Sub OnColumnRemoved(e As DataGridViewColumnEventArgs)
            eRemovedVisible(e.Column.Name) = e.Column.Visible
            MyBase.OnColumnRemoved(e)
        End Sub

        Protected Overrides Sub OnDataSourceChanged(e As EventArgs)
            MyBase.OnDataSourceChanged(e)
            For Each added In Columns.OfType(Of DataGridViewColumn).Where(Function(c) c.Tag Is ePictureColumnTag).ToList()
                Columns.Remove(added)
            Next
            Dim source As Object = DataSource
            If TypeOf source Is System.ComponentModel.IListSource Then source = CType(source, System.ComponentModel.IListSource).GetList()
            If AutoGenerateColumns AndAlso TypeOf source Is System.ComponentModel.ITypedList Then
                Dim fields = CType(source, System.ComponentModel.ITypedList).GetItemProperties(Nothing)
                For i As Integer = 0 To fields.Count - 1
                    If fields(i).PropertyType Is GetType(Byte()) AndAlso Columns(fields(i).Name) Is Nothing Then
                        Columns.Insert(Math.Min(i, Columns.Count), New DataGridViewImageColumn With {.CellTemplate = New PictureCell,
                            .Name = fields(i).Name, .DataPropertyName = fields(i).Name, .HeaderText = fields(i).Name, .Tag = ePictureColumnTag})
                    End If
                Next
            End If
            For Each kept In Columns.OfType(Of DataGridViewColumn).Where(Function(c) eRemovedVisible.ContainsKey(c.Name))
                kept.Visible = eRemovedVisible(kept.Name)
            Next
            eRemovedVisible.Clear()
        End Sub

        ' Mono's image cell cannot show an empty (DBNull) field: it shows a blank picture instead.
        Private Class PictureCell
            Inherits DataGridViewImageCell

            Private Shared ReadOnly eBlank As New System.Drawing.Bitmap(1, 1)

            Protected Overrides Function GetFormattedValue(value As Object, rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, valueTypeConverter As System.ComponentModel.TypeConverter,
                                                           formattedValueTypeConverter As System.ComponentModel.TypeConverter, context As DataGridViewDataErrorContexts) As Object
                If value Is Nothing OrElse TypeOf value Is DBNull Then Return eBlank
                Return MyBase.GetFormattedValue(value, rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
            End Function
        End Class
    End Class
End Namespace
