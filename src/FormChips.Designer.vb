<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormChips
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormChips))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.PicChip1 = New OpenNETCF.Windows.Forms.PictureBox2
        Me.ChipValUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.ChipQUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.TextChipTotal1 = New System.Windows.Forms.TextBox
        Me.ButtonChangeChip1 = New OpenNETCF.Windows.Forms.Button2
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextChipTotal2 = New System.Windows.Forms.TextBox
        Me.ChipQUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.ButtonChangeChip2 = New OpenNETCF.Windows.Forms.Button2
        Me.ChipValUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.PicChip2 = New OpenNETCF.Windows.Forms.PictureBox2
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextChipTotal3 = New System.Windows.Forms.TextBox
        Me.ChipQUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.ButtonChangeChip3 = New OpenNETCF.Windows.Forms.Button2
        Me.ChipValUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.PicChip3 = New OpenNETCF.Windows.Forms.PictureBox2
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextChipTotal4 = New System.Windows.Forms.TextBox
        Me.ChipQUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.ButtonChangeChip4 = New OpenNETCF.Windows.Forms.Button2
        Me.ChipValUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.PicChip4 = New OpenNETCF.Windows.Forms.PictureBox2
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextChipTotal5 = New System.Windows.Forms.TextBox
        Me.ChipQUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.ButtonChangeChip5 = New OpenNETCF.Windows.Forms.Button2
        Me.ChipValUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.PicChip5 = New OpenNETCF.Windows.Forms.PictureBox2
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.LabelGrandTotal = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        '
        'MenuItem1
        '
        Me.MenuItem1.MenuItems.Add(Me.MenuItem2)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem3)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem4)
        Me.MenuItem1.Text = "View"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "Action"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "Blinds"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "Payout"
        '
        'PicChip1
        '
        Me.PicChip1.Image = CType(resources.GetObject("PicChip1.Image"), System.Drawing.Image)
        Me.PicChip1.Location = New System.Drawing.Point(3, 18)
        Me.PicChip1.Name = "PicChip1"
        Me.PicChip1.Size = New System.Drawing.Size(57, 42)
        Me.PicChip1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'ChipValUpDown1
        '
        Me.ChipValUpDown1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ChipValUpDown1.Location = New System.Drawing.Point(62, 18)
        Me.ChipValUpDown1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ChipValUpDown1.Name = "ChipValUpDown1"
        Me.ChipValUpDown1.ReadOnly = True
        Me.ChipValUpDown1.Size = New System.Drawing.Size(67, 20)
        Me.ChipValUpDown1.TabIndex = 2
        Me.ChipValUpDown1.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'ChipQUpDown1
        '
        Me.ChipQUpDown1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ChipQUpDown1.Location = New System.Drawing.Point(142, 18)
        Me.ChipQUpDown1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ChipQUpDown1.Name = "ChipQUpDown1"
        Me.ChipQUpDown1.ReadOnly = True
        Me.ChipQUpDown1.Size = New System.Drawing.Size(60, 20)
        Me.ChipQUpDown1.TabIndex = 3
        Me.ChipQUpDown1.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'TextChipTotal1
        '
        Me.TextChipTotal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextChipTotal1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextChipTotal1.Location = New System.Drawing.Point(176, 41)
        Me.TextChipTotal1.Name = "TextChipTotal1"
        Me.TextChipTotal1.ReadOnly = True
        Me.TextChipTotal1.Size = New System.Drawing.Size(60, 21)
        Me.TextChipTotal1.TabIndex = 4
        Me.TextChipTotal1.Text = "0"
        '
        'ButtonChangeChip1
        '
        Me.ButtonChangeChip1.BackgroundImage = CType(resources.GetObject("ButtonChangeChip1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonChangeChip1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonChangeChip1.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonChangeChip1.ImageIndex = -1
        Me.ButtonChangeChip1.ImageList = Nothing
        Me.ButtonChangeChip1.Location = New System.Drawing.Point(62, 40)
        Me.ButtonChangeChip1.Name = "ButtonChangeChip1"
        Me.ButtonChangeChip1.Size = New System.Drawing.Size(85, 20)
        Me.ButtonChangeChip1.TabIndex = 5
        Me.ButtonChangeChip1.Text = "Change Chip"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(162, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 20)
        Me.Label1.Text = "="
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(130, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(11, 20)
        Me.Label2.Text = "X"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(68, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 15)
        Me.Label3.Text = "Value"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(130, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 15)
        Me.Label4.Text = "Quantity"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(130, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(11, 20)
        Me.Label5.Text = "X"
        '
        'TextChipTotal2
        '
        Me.TextChipTotal2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextChipTotal2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextChipTotal2.Location = New System.Drawing.Point(176, 88)
        Me.TextChipTotal2.Name = "TextChipTotal2"
        Me.TextChipTotal2.ReadOnly = True
        Me.TextChipTotal2.Size = New System.Drawing.Size(60, 21)
        Me.TextChipTotal2.TabIndex = 18
        Me.TextChipTotal2.Text = "0"
        '
        'ChipQUpDown2
        '
        Me.ChipQUpDown2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ChipQUpDown2.Location = New System.Drawing.Point(142, 65)
        Me.ChipQUpDown2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ChipQUpDown2.Name = "ChipQUpDown2"
        Me.ChipQUpDown2.ReadOnly = True
        Me.ChipQUpDown2.Size = New System.Drawing.Size(60, 20)
        Me.ChipQUpDown2.TabIndex = 17
        Me.ChipQUpDown2.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(162, 89)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 20)
        Me.Label6.Text = "="
        '
        'ButtonChangeChip2
        '
        Me.ButtonChangeChip2.BackgroundImage = CType(resources.GetObject("ButtonChangeChip2.BackgroundImage"), System.Drawing.Image)
        Me.ButtonChangeChip2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonChangeChip2.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonChangeChip2.ImageIndex = -1
        Me.ButtonChangeChip2.ImageList = Nothing
        Me.ButtonChangeChip2.Location = New System.Drawing.Point(62, 87)
        Me.ButtonChangeChip2.Name = "ButtonChangeChip2"
        Me.ButtonChangeChip2.Size = New System.Drawing.Size(85, 20)
        Me.ButtonChangeChip2.TabIndex = 19
        Me.ButtonChangeChip2.Text = "Change Chip"
        '
        'ChipValUpDown2
        '
        Me.ChipValUpDown2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ChipValUpDown2.Location = New System.Drawing.Point(62, 65)
        Me.ChipValUpDown2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ChipValUpDown2.Name = "ChipValUpDown2"
        Me.ChipValUpDown2.ReadOnly = True
        Me.ChipValUpDown2.Size = New System.Drawing.Size(67, 20)
        Me.ChipValUpDown2.TabIndex = 16
        Me.ChipValUpDown2.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'PicChip2
        '
        Me.PicChip2.Image = CType(resources.GetObject("PicChip2.Image"), System.Drawing.Image)
        Me.PicChip2.Location = New System.Drawing.Point(3, 65)
        Me.PicChip2.Name = "PicChip2"
        Me.PicChip2.Size = New System.Drawing.Size(57, 42)
        Me.PicChip2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(130, 114)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(11, 20)
        Me.Label7.Text = "X"
        '
        'TextChipTotal3
        '
        Me.TextChipTotal3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextChipTotal3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextChipTotal3.Location = New System.Drawing.Point(176, 135)
        Me.TextChipTotal3.Name = "TextChipTotal3"
        Me.TextChipTotal3.ReadOnly = True
        Me.TextChipTotal3.Size = New System.Drawing.Size(60, 21)
        Me.TextChipTotal3.TabIndex = 28
        Me.TextChipTotal3.Text = "0"
        '
        'ChipQUpDown3
        '
        Me.ChipQUpDown3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ChipQUpDown3.Location = New System.Drawing.Point(142, 112)
        Me.ChipQUpDown3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ChipQUpDown3.Name = "ChipQUpDown3"
        Me.ChipQUpDown3.ReadOnly = True
        Me.ChipQUpDown3.Size = New System.Drawing.Size(60, 20)
        Me.ChipQUpDown3.TabIndex = 27
        Me.ChipQUpDown3.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(162, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 20)
        Me.Label8.Text = "="
        '
        'ButtonChangeChip3
        '
        Me.ButtonChangeChip3.BackgroundImage = CType(resources.GetObject("ButtonChangeChip3.BackgroundImage"), System.Drawing.Image)
        Me.ButtonChangeChip3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonChangeChip3.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonChangeChip3.ImageIndex = -1
        Me.ButtonChangeChip3.ImageList = Nothing
        Me.ButtonChangeChip3.Location = New System.Drawing.Point(62, 134)
        Me.ButtonChangeChip3.Name = "ButtonChangeChip3"
        Me.ButtonChangeChip3.Size = New System.Drawing.Size(85, 20)
        Me.ButtonChangeChip3.TabIndex = 29
        Me.ButtonChangeChip3.Text = "Change Chip"
        '
        'ChipValUpDown3
        '
        Me.ChipValUpDown3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ChipValUpDown3.Location = New System.Drawing.Point(62, 112)
        Me.ChipValUpDown3.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ChipValUpDown3.Name = "ChipValUpDown3"
        Me.ChipValUpDown3.ReadOnly = True
        Me.ChipValUpDown3.Size = New System.Drawing.Size(67, 20)
        Me.ChipValUpDown3.TabIndex = 26
        Me.ChipValUpDown3.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'PicChip3
        '
        Me.PicChip3.Image = CType(resources.GetObject("PicChip3.Image"), System.Drawing.Image)
        Me.PicChip3.Location = New System.Drawing.Point(3, 112)
        Me.PicChip3.Name = "PicChip3"
        Me.PicChip3.Size = New System.Drawing.Size(57, 42)
        Me.PicChip3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(130, 162)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 20)
        Me.Label9.Text = "X"
        '
        'TextChipTotal4
        '
        Me.TextChipTotal4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextChipTotal4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextChipTotal4.Location = New System.Drawing.Point(176, 183)
        Me.TextChipTotal4.Name = "TextChipTotal4"
        Me.TextChipTotal4.ReadOnly = True
        Me.TextChipTotal4.Size = New System.Drawing.Size(60, 21)
        Me.TextChipTotal4.TabIndex = 38
        Me.TextChipTotal4.Text = "0"
        '
        'ChipQUpDown4
        '
        Me.ChipQUpDown4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ChipQUpDown4.Location = New System.Drawing.Point(142, 160)
        Me.ChipQUpDown4.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ChipQUpDown4.Name = "ChipQUpDown4"
        Me.ChipQUpDown4.ReadOnly = True
        Me.ChipQUpDown4.Size = New System.Drawing.Size(60, 20)
        Me.ChipQUpDown4.TabIndex = 37
        Me.ChipQUpDown4.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(162, 184)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(11, 20)
        Me.Label10.Text = "="
        '
        'ButtonChangeChip4
        '
        Me.ButtonChangeChip4.BackgroundImage = CType(resources.GetObject("ButtonChangeChip4.BackgroundImage"), System.Drawing.Image)
        Me.ButtonChangeChip4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonChangeChip4.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonChangeChip4.ImageIndex = -1
        Me.ButtonChangeChip4.ImageList = Nothing
        Me.ButtonChangeChip4.Location = New System.Drawing.Point(62, 182)
        Me.ButtonChangeChip4.Name = "ButtonChangeChip4"
        Me.ButtonChangeChip4.Size = New System.Drawing.Size(85, 20)
        Me.ButtonChangeChip4.TabIndex = 39
        Me.ButtonChangeChip4.Text = "Change Chip"
        '
        'ChipValUpDown4
        '
        Me.ChipValUpDown4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ChipValUpDown4.Location = New System.Drawing.Point(62, 160)
        Me.ChipValUpDown4.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ChipValUpDown4.Name = "ChipValUpDown4"
        Me.ChipValUpDown4.ReadOnly = True
        Me.ChipValUpDown4.Size = New System.Drawing.Size(67, 20)
        Me.ChipValUpDown4.TabIndex = 36
        Me.ChipValUpDown4.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'PicChip4
        '
        Me.PicChip4.Image = CType(resources.GetObject("PicChip4.Image"), System.Drawing.Image)
        Me.PicChip4.Location = New System.Drawing.Point(3, 160)
        Me.PicChip4.Name = "PicChip4"
        Me.PicChip4.Size = New System.Drawing.Size(57, 42)
        Me.PicChip4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(130, 210)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(11, 20)
        Me.Label11.Text = "X"
        '
        'TextChipTotal5
        '
        Me.TextChipTotal5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextChipTotal5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextChipTotal5.Location = New System.Drawing.Point(176, 231)
        Me.TextChipTotal5.Name = "TextChipTotal5"
        Me.TextChipTotal5.ReadOnly = True
        Me.TextChipTotal5.Size = New System.Drawing.Size(60, 21)
        Me.TextChipTotal5.TabIndex = 48
        Me.TextChipTotal5.Text = "0"
        '
        'ChipQUpDown5
        '
        Me.ChipQUpDown5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ChipQUpDown5.Location = New System.Drawing.Point(142, 208)
        Me.ChipQUpDown5.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ChipQUpDown5.Name = "ChipQUpDown5"
        Me.ChipQUpDown5.ReadOnly = True
        Me.ChipQUpDown5.Size = New System.Drawing.Size(60, 20)
        Me.ChipQUpDown5.TabIndex = 47
        Me.ChipQUpDown5.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(162, 232)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(11, 20)
        Me.Label12.Text = "="
        '
        'ButtonChangeChip5
        '
        Me.ButtonChangeChip5.BackgroundImage = CType(resources.GetObject("ButtonChangeChip5.BackgroundImage"), System.Drawing.Image)
        Me.ButtonChangeChip5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonChangeChip5.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonChangeChip5.ImageIndex = -1
        Me.ButtonChangeChip5.ImageList = Nothing
        Me.ButtonChangeChip5.Location = New System.Drawing.Point(62, 230)
        Me.ButtonChangeChip5.Name = "ButtonChangeChip5"
        Me.ButtonChangeChip5.Size = New System.Drawing.Size(85, 20)
        Me.ButtonChangeChip5.TabIndex = 49
        Me.ButtonChangeChip5.Text = "Change Chip"
        '
        'ChipValUpDown5
        '
        Me.ChipValUpDown5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ChipValUpDown5.Location = New System.Drawing.Point(62, 208)
        Me.ChipValUpDown5.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ChipValUpDown5.Name = "ChipValUpDown5"
        Me.ChipValUpDown5.ReadOnly = True
        Me.ChipValUpDown5.Size = New System.Drawing.Size(67, 20)
        Me.ChipValUpDown5.TabIndex = 46
        Me.ChipValUpDown5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'PicChip5
        '
        Me.PicChip5.Image = CType(resources.GetObject("PicChip5.Image"), System.Drawing.Image)
        Me.PicChip5.Location = New System.Drawing.Point(3, 208)
        Me.PicChip5.Name = "PicChip5"
        Me.PicChip5.Size = New System.Drawing.Size(57, 42)
        Me.PicChip5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(190, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 15)
        Me.Label13.Text = "Total"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(10, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 15)
        Me.Label14.Text = "Chip"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelGrandTotal
        '
        Me.LabelGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelGrandTotal.ForeColor = System.Drawing.Color.White
        Me.LabelGrandTotal.Location = New System.Drawing.Point(66, 253)
        Me.LabelGrandTotal.Name = "LabelGrandTotal"
        Me.LabelGrandTotal.Size = New System.Drawing.Size(142, 13)
        Me.LabelGrandTotal.Text = "Grand Total = 0"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "JPG Files|*.jpg"
        Me.OpenFileDialog1.InitialDirectory = "\My Documents\Big Slick\"
        '
        'FormChips
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.LabelGrandTotal)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextChipTotal5)
        Me.Controls.Add(Me.ChipQUpDown5)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ButtonChangeChip5)
        Me.Controls.Add(Me.ChipValUpDown5)
        Me.Controls.Add(Me.PicChip5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextChipTotal4)
        Me.Controls.Add(Me.ChipQUpDown4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ButtonChangeChip4)
        Me.Controls.Add(Me.ChipValUpDown4)
        Me.Controls.Add(Me.PicChip4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextChipTotal3)
        Me.Controls.Add(Me.ChipQUpDown3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ButtonChangeChip3)
        Me.Controls.Add(Me.ChipValUpDown3)
        Me.Controls.Add(Me.PicChip3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextChipTotal2)
        Me.Controls.Add(Me.ChipQUpDown2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ButtonChangeChip2)
        Me.Controls.Add(Me.ChipValUpDown2)
        Me.Controls.Add(Me.PicChip2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextChipTotal1)
        Me.Controls.Add(Me.ChipQUpDown1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonChangeChip1)
        Me.Controls.Add(Me.ChipValUpDown1)
        Me.Controls.Add(Me.PicChip1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "FormChips"
        Me.Text = "Chips"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents PicChip1 As OpenNETCF.Windows.Forms.PictureBox2
    Friend WithEvents ChipValUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ChipQUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextChipTotal1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonChangeChip1 As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextChipTotal2 As System.Windows.Forms.TextBox
    Friend WithEvents ChipQUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ButtonChangeChip2 As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents ChipValUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PicChip2 As OpenNETCF.Windows.Forms.PictureBox2
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextChipTotal3 As System.Windows.Forms.TextBox
    Friend WithEvents ChipQUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ButtonChangeChip3 As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents ChipValUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PicChip3 As OpenNETCF.Windows.Forms.PictureBox2
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextChipTotal4 As System.Windows.Forms.TextBox
    Friend WithEvents ChipQUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ButtonChangeChip4 As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents ChipValUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PicChip4 As OpenNETCF.Windows.Forms.PictureBox2
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextChipTotal5 As System.Windows.Forms.TextBox
    Friend WithEvents ChipQUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ButtonChangeChip5 As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents ChipValUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PicChip5 As OpenNETCF.Windows.Forms.PictureBox2
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LabelGrandTotal As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
