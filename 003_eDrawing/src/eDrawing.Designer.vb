Imports Telerik.WinControls.UI
Imports Syncfusion.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class eDrawing
    Inherits Telerik.WinControls.UI.RadForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDrawing))
        Me.eDAboutB = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.eDOpenDlg = New System.Windows.Forms.OpenFileDialog()
        Me.eDSaveDlg = New System.Windows.Forms.SaveFileDialog()
        Me.eDVisualStudio2012LightTheme = New Telerik.WinControls.Themes.VisualStudio2012LightTheme()
        Me.eOImage = New Syncfusion.Windows.Forms.Tools.ImageListAdv(Me.components)
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eDAboutB
        '
        Me.eDAboutB.Image = CType(resources.GetObject("eDAboutB.Image"), System.Drawing.Image)
        Me.eDAboutB.UniqueName = "99E781E01BF9434773BEF7187A02B11B"
        '
        'eDOpenDlg
        '
        Me.eDOpenDlg.FileName = "OpenFileDialog1"
        '
        'eOImage
        '
        Me.eOImage.Images.AddRange(New System.Drawing.Image() {CType(resources.GetObject("eOImage.Images"), System.Drawing.Image), CType(resources.GetObject("eOImage.Images1"), System.Drawing.Image)})
        '
        'eDrawing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(958, 537)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "eDrawing"
        Me.RootElement.ApplyShapeToControl = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "eDrawing By dalsaTra"
        Me.ThemeName = "VisualStudio2012Light"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents eDAboutB As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents eDOpenDlg As System.Windows.Forms.OpenFileDialog
    Friend WithEvents eDSaveDlg As System.Windows.Forms.SaveFileDialog
    Friend WithEvents eDVisualStudio2012LightTheme As Telerik.WinControls.Themes.VisualStudio2012LightTheme

    Friend WithEvents eOImage As Syncfusion.Windows.Forms.Tools.ImageListAdv
End Class
