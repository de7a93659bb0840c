<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dalsaTraAbout
    Inherits Telerik.WinControls.UI.RadForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dalsaTraAbout))
        Me.eWHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.eWLicenseSrNoT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eWLicenseeT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxDescription = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.eWLicenseAddressT = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.EVTAVIOIcon = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.eWIcon = New System.Windows.Forms.PictureBox()
        Me.eWStyleManager = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.eDKL1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.eOVisualStudio2012LightTheme = New Telerik.WinControls.Themes.VisualStudio2012LightTheme()
        Me.eDPB = New System.Windows.Forms.PictureBox()
        CType(Me.EVTAVIOIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eWIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDPB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eWHighlighter
        '
        Me.eWHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Orange
        '
        'eWLicenseSrNoT
        '
        Me.eWLicenseSrNoT.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.eWLicenseSrNoT.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.eWLicenseSrNoT.Border.BorderBottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eWLicenseSrNoT.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eWLicenseSrNoT.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.eWLicenseSrNoT.Border.BorderLeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eWLicenseSrNoT.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.eWLicenseSrNoT.Border.BorderRightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eWLicenseSrNoT.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.eWLicenseSrNoT.Border.BorderTopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eWLicenseSrNoT.Border.Class = "TextBoxBorder"
        Me.eWLicenseSrNoT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eWLicenseSrNoT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eWLicenseSrNoT.ForeColor = System.Drawing.Color.Blue
        Me.eWLicenseSrNoT.Location = New System.Drawing.Point(280, 90)
        Me.eWLicenseSrNoT.Multiline = True
        Me.eWLicenseSrNoT.Name = "eWLicenseSrNoT"
        Me.eWLicenseSrNoT.PreventEnterBeep = True
        Me.eWLicenseSrNoT.ReadOnly = True
        Me.eWLicenseSrNoT.Size = New System.Drawing.Size(350, 25)
        Me.eWLicenseSrNoT.TabIndex = 89
        Me.eWLicenseSrNoT.Text = "000-000-001"
        '
        'eWLicenseeT
        '
        Me.eWLicenseeT.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.eWLicenseeT.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.eWLicenseeT.Border.BorderBottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eWLicenseeT.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eWLicenseeT.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.eWLicenseeT.Border.BorderLeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eWLicenseeT.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.eWLicenseeT.Border.BorderRightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eWLicenseeT.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.eWLicenseeT.Border.BorderTopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eWLicenseeT.Border.Class = "TextBoxBorder"
        Me.eWLicenseeT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eWLicenseeT.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eWLicenseeT.ForeColor = System.Drawing.Color.Blue
        Me.eWLicenseeT.Location = New System.Drawing.Point(280, 60)
        Me.eWLicenseeT.Multiline = True
        Me.eWLicenseeT.Name = "eWLicenseeT"
        Me.eWLicenseeT.PreventEnterBeep = True
        Me.eWLicenseeT.ReadOnly = True
        Me.eWLicenseeT.Size = New System.Drawing.Size(350, 25)
        Me.eWLicenseeT.TabIndex = 88
        Me.eWLicenseeT.Text = "CONTOSO SYSTEMS"
        '
        'TextBoxDescription
        '
        Me.TextBoxDescription.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.TextBoxDescription.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxDescription.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TextBoxDescription.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxDescription.Border.BorderLeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TextBoxDescription.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxDescription.Border.BorderRightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TextBoxDescription.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxDescription.Border.BorderTopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TextBoxDescription.Border.Class = "TextBoxBorder"
        Me.TextBoxDescription.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxDescription.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDescription.ForeColor = System.Drawing.Color.Black
        Me.TextBoxDescription.Location = New System.Drawing.Point(0, 180)
        Me.TextBoxDescription.Multiline = True
        Me.TextBoxDescription.Name = "TextBoxDescription"
        Me.TextBoxDescription.PreventEnterBeep = True
        Me.TextBoxDescription.ReadOnly = True
        Me.TextBoxDescription.Size = New System.Drawing.Size(630, 64)
        Me.TextBoxDescription.TabIndex = 87
        Me.TextBoxDescription.Text = resources.GetString("TextBoxDescription.Text")
        '
        'eWLicenseAddressT
        '
        Me.eWLicenseAddressT.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.eWLicenseAddressT.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.eWLicenseAddressT.Border.BorderBottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eWLicenseAddressT.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eWLicenseAddressT.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.eWLicenseAddressT.Border.BorderLeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eWLicenseAddressT.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.eWLicenseAddressT.Border.BorderRightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eWLicenseAddressT.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.eWLicenseAddressT.Border.BorderTopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.eWLicenseAddressT.Border.Class = "TextBoxBorder"
        Me.eWLicenseAddressT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.eWLicenseAddressT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eWLicenseAddressT.ForeColor = System.Drawing.Color.Blue
        Me.eWLicenseAddressT.Location = New System.Drawing.Point(280, 120)
        Me.eWLicenseAddressT.Multiline = True
        Me.eWLicenseAddressT.Name = "eWLicenseAddressT"
        Me.eWLicenseAddressT.PreventEnterBeep = True
        Me.eWLicenseAddressT.ReadOnly = True
        Me.eWLicenseAddressT.Size = New System.Drawing.Size(350, 50)
        Me.eWLicenseAddressT.TabIndex = 86
        Me.eWLicenseAddressT.Text = "100, SAMPLE PLAZA, NEAR MAIN CROSS ROADS," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SAMPLE DISTRICT, SAMPLE CITY-000000"
        '
        'EVTAVIOIcon
        '
        Me.EVTAVIOIcon.ErrorImage = CType(resources.GetObject("EVTAVIOIcon.ErrorImage"), System.Drawing.Image)
        Me.EVTAVIOIcon.Image = CType(resources.GetObject("EVTAVIOIcon.Image"), System.Drawing.Image)
        Me.EVTAVIOIcon.InitialImage = CType(resources.GetObject("EVTAVIOIcon.InitialImage"), System.Drawing.Image)
        Me.EVTAVIOIcon.Location = New System.Drawing.Point(570, 280)
        Me.EVTAVIOIcon.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.EVTAVIOIcon.Name = "EVTAVIOIcon"
        Me.EVTAVIOIcon.Size = New System.Drawing.Size(60, 56)
        Me.EVTAVIOIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.EVTAVIOIcon.TabIndex = 84
        Me.EVTAVIOIcon.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(340, 320)
        Me.Label8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(224, 16)
        Me.Label8.TabIndex = 83
        Me.Label8.Text = "Website : www.contoso.example"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(340, 300)
        Me.Label7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(226, 16)
        Me.Label7.TabIndex = 82
        Me.Label7.Text = "Email : contact@contoso.example"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(140, 120)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 17)
        Me.Label6.TabIndex = 81
        Me.Label6.Text = "Licensee Address :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(140, 90)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 17)
        Me.Label5.TabIndex = 80
        Me.Label5.Text = "Licensee Sr No :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(340, 280)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(201, 16)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "Developed By: CONTOSO SYSTEMS"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(140, 60)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 17)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "License To :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(270, 29)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 17)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "Version : 1.0.0.0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(140, 10)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 36)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "dalsaTra"
        '
        'eWIcon
        '
        Me.eWIcon.Image = CType(resources.GetObject("eWIcon.Image"), System.Drawing.Image)
        Me.eWIcon.Location = New System.Drawing.Point(0, 10)
        Me.eWIcon.Name = "eWIcon"
        Me.eWIcon.Size = New System.Drawing.Size(135, 135)
        Me.eWIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.eWIcon.TabIndex = 90
        Me.eWIcon.TabStop = False
        '
        'eWStyleManager
        '
        Me.eWStyleManager.ManagerStyle = CType(5, DevComponents.DotNetBar.eStyle)
        Me.eWStyleManager.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer)))
        '
        'eDKL1
        '
        Me.eDKL1.Location = New System.Drawing.Point(0, 250)
        Me.eDKL1.Name = "eDKL1"
        Me.eDKL1.Size = New System.Drawing.Size(87, 18)
        Me.eDKL1.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.eDKL1.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDKL1.TabIndex = 93
        Me.eDKL1.Values.Image = CType(resources.GetObject("eDKL1.Values.Image"), System.Drawing.Image)
        Me.eDKL1.Values.Text = "eDrawing"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(190, 250)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(144, 18)
        Me.KryptonLabel1.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonLabel1.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 94
        Me.KryptonLabel1.Values.Image = CType(resources.GetObject("KryptonLabel1.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel1.Values.Text = "eContactOrganiser"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(450, 250)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(113, 18)
        Me.KryptonLabel2.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonLabel2.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 95
        Me.KryptonLabel2.Values.Image = CType(resources.GetObject("KryptonLabel2.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel2.Values.Text = "eWebWindow"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(570, 250)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 18)
        Me.KryptonLabel3.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonLabel3.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 98
        Me.KryptonLabel3.Values.Image = CType(resources.GetObject("KryptonLabel3.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel3.Values.Text = "ePDF"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(330, 250)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(114, 18)
        Me.KryptonLabel4.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonLabel4.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 97
        Me.KryptonLabel4.Values.Image = CType(resources.GetObject("KryptonLabel4.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel4.Values.Text = "eSpreadSheet"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(90, 250)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(98, 18)
        Me.KryptonLabel5.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonLabel5.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 96
        Me.KryptonLabel5.Values.Image = CType(resources.GetObject("KryptonLabel5.Values.Image"), System.Drawing.Image)
        Me.KryptonLabel5.Values.Text = "eDocument"
        '
        'eDPB
        '
        Me.eDPB.BackColor = System.Drawing.Color.Transparent
        Me.eDPB.Image = CType(resources.GetObject("eDPB.Image"), System.Drawing.Image)
        Me.eDPB.Location = New System.Drawing.Point(0, 273)
        Me.eDPB.Name = "eDPB"
        Me.eDPB.Size = New System.Drawing.Size(90, 60)
        Me.eDPB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.eDPB.TabIndex = 10107
        Me.eDPB.TabStop = False
        '
        'dalsaTraAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(632, 337)
        Me.Controls.Add(Me.eDPB)
        Me.Controls.Add(Me.KryptonLabel3)
        Me.Controls.Add(Me.KryptonLabel4)
        Me.Controls.Add(Me.KryptonLabel5)
        Me.Controls.Add(Me.KryptonLabel2)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.eDKL1)
        Me.Controls.Add(Me.eWIcon)
        Me.Controls.Add(Me.eWLicenseSrNoT)
        Me.Controls.Add(Me.eWLicenseeT)
        Me.Controls.Add(Me.TextBoxDescription)
        Me.Controls.Add(Me.eWLicenseAddressT)
        Me.Controls.Add(Me.EVTAVIOIcon)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dalsaTraAbout"
        Me.RootElement.ApplyShapeToControl = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dalsaTra - About"
        Me.ThemeName = "VisualStudio2012Light"
        CType(Me.EVTAVIOIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eWIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDPB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents eWHighlighter As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents eWLicenseSrNoT As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents eWLicenseeT As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxDescription As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents eWLicenseAddressT As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents EVTAVIOIcon As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents eWIcon As System.Windows.Forms.PictureBox
    Friend WithEvents eWStyleManager As DevComponents.DotNetBar.StyleManager
    Friend WithEvents eDKL1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents eOVisualStudio2012LightTheme As Telerik.WinControls.Themes.VisualStudio2012LightTheme
    Friend WithEvents eDPB As System.Windows.Forms.PictureBox
End Class
