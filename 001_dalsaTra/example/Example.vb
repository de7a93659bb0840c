' Opens the dalsaTra About dialog over a small form; Escape closes it.
Module Example
    Sub Main()
        Dim owner As New System.Windows.Forms.Form With {.Text = "dalsaTra example"}
        AddHandler owner.Shown, Sub() Call New dalsaTra.dalsaTraAbout().ShowDialog(owner)
        System.Windows.Forms.Application.Run(owner)
    End Sub
End Module
