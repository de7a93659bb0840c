' Stand-in for Microsoft Outlook's automation object: CreateObject("Outlook.Application") makes
' this class through its ProgId; CreateItem(0) gives a mail item whose Display shows the message
' (To, Subject, Body) in a small window.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Outlook
    <System.Runtime.InteropServices.ComVisible(True), System.Runtime.InteropServices.ProgId("Outlook.Application")>
    Public Class Application
        ' 0 is the mail item type; no other item type is made here.
        Public Function CreateItem(itemType As Integer) As MailItem
            If itemType <> 0 Then Throw New ArgumentException("Only mail items (0) are made here.", NameOf(itemType))
            Return New MailItem
        End Function
    End Class

    Public Class MailItem
        Public Property [To] As String
        Public Property Subject As String
        Public Property Body As String

        ' Shows the message in a window named "OutlookMailItem"; modal waits until it is closed.
        Public Sub Display(Optional modal As Boolean = False)
            Dim mailForm As New Form With {.Name = "OutlookMailItem", .Text = "Message", .Size = New Size(420, 300),
                                           .StartPosition = FormStartPosition.CenterScreen}
            Dim fields As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2}
            fields.ColumnStyles.Add(New ColumnStyle(SizeType.AutoSize))
            fields.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
            For Each field In {({"To", "MailTo", [To]}), ({"Subject", "MailSubject", Subject}), ({"Body", "MailBody", Body})}
                fields.Controls.Add(New Label With {.Text = field(0), .AutoSize = True})
                fields.Controls.Add(New TextBox With {.Name = field(1), .Text = field(2), .Dock = DockStyle.Fill,
                                                      .Multiline = (field(0) = "Body"), .Height = If(field(0) = "Body", 150, 20)})
            Next
            mailForm.Controls.Add(fields)
            If modal Then
                mailForm.ShowDialog()
                mailForm.Dispose()
            Else
                mailForm.Show()
            End If
        End Sub
    End Class
End Namespace
