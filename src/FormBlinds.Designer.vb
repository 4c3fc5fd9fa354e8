<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBlinds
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormBlinds))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.SoundPlayer1 = New OpenNETCF.Media.SoundPlayer()
        Me.GroupBox2 = New OpenNETCF.Windows.Forms.GroupBox()
        Me.TextBoxWarningSound = New OpenNETCF.Windows.Forms.TextBox2()
        Me.ButtonWarningSound = New OpenNETCF.Windows.Forms.Button2()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UpDownBlindTime = New System.Windows.Forms.NumericUpDown()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox1 = New OpenNETCF.Windows.Forms.GroupBox()
        Me.TextBoxBlindSound = New OpenNETCF.Windows.Forms.TextBox2()
        Me.ButtonBlindSound = New OpenNETCF.Windows.Forms.Button2()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PanelBlindsScroll = New System.Windows.Forms.Panel()
        Me.UDBigBlind19 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind19 = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.UDBigBlind18 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind18 = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.UDBigBlind17 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind17 = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.UDBigBlind20 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind20 = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.UDBigBlind16 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind16 = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.UDBigBlind14 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind14 = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.UDBigBlind13 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind13 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.UDBigBlind12 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind12 = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.UDBigBlind15 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind15 = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.UDBigBlind11 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind11 = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.UDBigBlind9 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind9 = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.UDBigBlind8 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind8 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.UDBigBlind7 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind7 = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.UDBigBlind10 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind10 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.UDBigBlind6 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind6 = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.UDBigBlind4 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind4 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.UDBigBlind3 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind3 = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.UDBigBlind2 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind2 = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.UDBigBlind5 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind5 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.UDBigBlind1 = New System.Windows.Forms.NumericUpDown()
        Me.UDSmallBlind1 = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.VScrollBarBlinds = New System.Windows.Forms.VScrollBar()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.PanelBlindsScroll.SuspendLayout()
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
        Me.MenuItem3.Text = "Chips"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "Payout"
        '
        'SoundPlayer1
        '
        Me.SoundPlayer1.SoundLocation = "C:\Documents and Settings\valmetro\My Documents\New Folder\Big Slick Mobile\Big Slick M" & _
            "obile\cashreg.wav"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Black
        Me.GroupBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GroupBox2.Controls.Add(Me.TextBoxWarningSound)
        Me.GroupBox2.Controls.Add(Me.ButtonWarningSound)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(3, 29)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(234, 41)
        Me.GroupBox2.Text = "Warning Sound"
        '
        'TextBoxWarningSound
        '
        Me.TextBoxWarningSound.CharacterCasing = OpenNETCF.Windows.Forms.CharacterCasing.Normal
        Me.TextBoxWarningSound.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxWarningSound.Location = New System.Drawing.Point(3, 16)
        Me.TextBoxWarningSound.Name = "TextBoxWarningSound"
        Me.TextBoxWarningSound.ReadOnly = True
        Me.TextBoxWarningSound.Size = New System.Drawing.Size(198, 19)
        Me.TextBoxWarningSound.TabIndex = 3
        Me.TextBoxWarningSound.WordWrap = False
        '
        'ButtonWarningSound
        '
        Me.ButtonWarningSound.BackgroundImage = CType(resources.GetObject("ButtonWarningSound.BackgroundImage"), System.Drawing.Image)
        Me.ButtonWarningSound.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonWarningSound.ImageIndex = -1
        Me.ButtonWarningSound.ImageList = Nothing
        Me.ButtonWarningSound.Location = New System.Drawing.Point(205, 16)
        Me.ButtonWarningSound.Name = "ButtonWarningSound"
        Me.ButtonWarningSound.Size = New System.Drawing.Size(25, 19)
        Me.ButtonWarningSound.TabIndex = 2
        Me.ButtonWarningSound.Text = "..."
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(40, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 15)
        Me.Label1.Text = "Blind Duration"
        '
        'UpDownBlindTime
        '
        Me.UpDownBlindTime.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UpDownBlindTime.Location = New System.Drawing.Point(138, 5)
        Me.UpDownBlindTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UpDownBlindTime.Name = "UpDownBlindTime"
        Me.UpDownBlindTime.ReadOnly = True
        Me.UpDownBlindTime.Size = New System.Drawing.Size(50, 20)
        Me.UpDownBlindTime.TabIndex = 4
        Me.UpDownBlindTime.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Wave Files|*.wav"
        Me.OpenFileDialog1.InitialDirectory = "\My Documents\Big Slick\"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GroupBox1.Controls.Add(Me.TextBoxBlindSound)
        Me.GroupBox1.Controls.Add(Me.ButtonBlindSound)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(3, 76)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(234, 41)
        Me.GroupBox1.Text = "Blind Sound"
        '
        'TextBoxBlindSound
        '
        Me.TextBoxBlindSound.CharacterCasing = OpenNETCF.Windows.Forms.CharacterCasing.Normal
        Me.TextBoxBlindSound.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxBlindSound.Location = New System.Drawing.Point(3, 16)
        Me.TextBoxBlindSound.Name = "TextBoxBlindSound"
        Me.TextBoxBlindSound.ReadOnly = True
        Me.TextBoxBlindSound.Size = New System.Drawing.Size(198, 19)
        Me.TextBoxBlindSound.TabIndex = 4
        Me.TextBoxBlindSound.WordWrap = False
        '
        'ButtonBlindSound
        '
        Me.ButtonBlindSound.BackgroundImage = CType(resources.GetObject("ButtonBlindSound.BackgroundImage"), System.Drawing.Image)
        Me.ButtonBlindSound.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonBlindSound.ImageIndex = -1
        Me.ButtonBlindSound.ImageList = Nothing
        Me.ButtonBlindSound.Location = New System.Drawing.Point(204, 16)
        Me.ButtonBlindSound.Name = "ButtonBlindSound"
        Me.ButtonBlindSound.Size = New System.Drawing.Size(26, 19)
        Me.ButtonBlindSound.TabIndex = 2
        Me.ButtonBlindSound.Text = "..."
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.PanelBlindsScroll)
        Me.Panel3.Controls.Add(Me.VScrollBarBlinds)
        Me.Panel3.Location = New System.Drawing.Point(4, 123)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(232, 142)
        '
        'PanelBlindsScroll
        '
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind19)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind19)
        Me.PanelBlindsScroll.Controls.Add(Me.Label19)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind18)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind18)
        Me.PanelBlindsScroll.Controls.Add(Me.Label20)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind17)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind17)
        Me.PanelBlindsScroll.Controls.Add(Me.Label21)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind20)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind20)
        Me.PanelBlindsScroll.Controls.Add(Me.Label22)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind16)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind16)
        Me.PanelBlindsScroll.Controls.Add(Me.Label23)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind14)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind14)
        Me.PanelBlindsScroll.Controls.Add(Me.Label14)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind13)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind13)
        Me.PanelBlindsScroll.Controls.Add(Me.Label15)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind12)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind12)
        Me.PanelBlindsScroll.Controls.Add(Me.Label16)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind15)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind15)
        Me.PanelBlindsScroll.Controls.Add(Me.Label17)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind11)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind11)
        Me.PanelBlindsScroll.Controls.Add(Me.Label18)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind9)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind9)
        Me.PanelBlindsScroll.Controls.Add(Me.Label9)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind8)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind8)
        Me.PanelBlindsScroll.Controls.Add(Me.Label10)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind7)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind7)
        Me.PanelBlindsScroll.Controls.Add(Me.Label11)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind10)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind10)
        Me.PanelBlindsScroll.Controls.Add(Me.Label12)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind6)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind6)
        Me.PanelBlindsScroll.Controls.Add(Me.Label13)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind4)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind4)
        Me.PanelBlindsScroll.Controls.Add(Me.Label8)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind3)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind3)
        Me.PanelBlindsScroll.Controls.Add(Me.Label7)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind2)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind2)
        Me.PanelBlindsScroll.Controls.Add(Me.Label6)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind5)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind5)
        Me.PanelBlindsScroll.Controls.Add(Me.Label5)
        Me.PanelBlindsScroll.Controls.Add(Me.UDBigBlind1)
        Me.PanelBlindsScroll.Controls.Add(Me.UDSmallBlind1)
        Me.PanelBlindsScroll.Controls.Add(Me.Label4)
        Me.PanelBlindsScroll.Controls.Add(Me.Label3)
        Me.PanelBlindsScroll.Controls.Add(Me.Label2)
        Me.PanelBlindsScroll.Location = New System.Drawing.Point(1, 1)
        Me.PanelBlindsScroll.Name = "PanelBlindsScroll"
        Me.PanelBlindsScroll.Size = New System.Drawing.Size(212, 545)
        '
        'UDBigBlind19
        '
        Me.UDBigBlind19.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind19.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind19.Location = New System.Drawing.Point(122, 493)
        Me.UDBigBlind19.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind19.Name = "UDBigBlind19"
        Me.UDBigBlind19.ReadOnly = True
        Me.UDBigBlind19.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind19.TabIndex = 92
        Me.UDBigBlind19.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind19
        '
        Me.UDSmallBlind19.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind19.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind19.Location = New System.Drawing.Point(42, 493)
        Me.UDSmallBlind19.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind19.Name = "UDSmallBlind19"
        Me.UDSmallBlind19.ReadOnly = True
        Me.UDSmallBlind19.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind19.TabIndex = 91
        Me.UDSmallBlind19.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.Location = New System.Drawing.Point(15, 495)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 18)
        Me.Label19.Text = "19"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind18
        '
        Me.UDBigBlind18.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind18.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind18.Location = New System.Drawing.Point(122, 467)
        Me.UDBigBlind18.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind18.Name = "UDBigBlind18"
        Me.UDBigBlind18.ReadOnly = True
        Me.UDBigBlind18.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind18.TabIndex = 90
        Me.UDBigBlind18.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind18
        '
        Me.UDSmallBlind18.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind18.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind18.Location = New System.Drawing.Point(42, 467)
        Me.UDSmallBlind18.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind18.Name = "UDSmallBlind18"
        Me.UDSmallBlind18.ReadOnly = True
        Me.UDSmallBlind18.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind18.TabIndex = 89
        Me.UDSmallBlind18.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(15, 469)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(21, 18)
        Me.Label20.Text = "18"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind17
        '
        Me.UDBigBlind17.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind17.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind17.Location = New System.Drawing.Point(122, 441)
        Me.UDBigBlind17.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind17.Name = "UDBigBlind17"
        Me.UDBigBlind17.ReadOnly = True
        Me.UDBigBlind17.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind17.TabIndex = 88
        Me.UDBigBlind17.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind17
        '
        Me.UDSmallBlind17.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind17.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind17.Location = New System.Drawing.Point(42, 441)
        Me.UDSmallBlind17.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind17.Name = "UDSmallBlind17"
        Me.UDSmallBlind17.ReadOnly = True
        Me.UDSmallBlind17.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind17.TabIndex = 87
        Me.UDSmallBlind17.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.Location = New System.Drawing.Point(15, 443)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(21, 18)
        Me.Label21.Text = "17"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind20
        '
        Me.UDBigBlind20.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind20.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind20.Location = New System.Drawing.Point(122, 519)
        Me.UDBigBlind20.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind20.Name = "UDBigBlind20"
        Me.UDBigBlind20.ReadOnly = True
        Me.UDBigBlind20.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind20.TabIndex = 86
        Me.UDBigBlind20.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind20
        '
        Me.UDSmallBlind20.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind20.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind20.Location = New System.Drawing.Point(42, 519)
        Me.UDSmallBlind20.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind20.Name = "UDSmallBlind20"
        Me.UDSmallBlind20.ReadOnly = True
        Me.UDSmallBlind20.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind20.TabIndex = 85
        Me.UDSmallBlind20.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.Location = New System.Drawing.Point(15, 521)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(21, 18)
        Me.Label22.Text = "20"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind16
        '
        Me.UDBigBlind16.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind16.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind16.Location = New System.Drawing.Point(122, 415)
        Me.UDBigBlind16.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind16.Name = "UDBigBlind16"
        Me.UDBigBlind16.ReadOnly = True
        Me.UDBigBlind16.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind16.TabIndex = 84
        Me.UDBigBlind16.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind16
        '
        Me.UDSmallBlind16.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind16.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind16.Location = New System.Drawing.Point(42, 415)
        Me.UDSmallBlind16.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind16.Name = "UDSmallBlind16"
        Me.UDSmallBlind16.ReadOnly = True
        Me.UDSmallBlind16.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind16.TabIndex = 83
        Me.UDSmallBlind16.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.Location = New System.Drawing.Point(15, 417)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(21, 18)
        Me.Label23.Text = "16"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind14
        '
        Me.UDBigBlind14.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind14.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind14.Location = New System.Drawing.Point(122, 363)
        Me.UDBigBlind14.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind14.Name = "UDBigBlind14"
        Me.UDBigBlind14.ReadOnly = True
        Me.UDBigBlind14.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind14.TabIndex = 72
        Me.UDBigBlind14.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind14
        '
        Me.UDSmallBlind14.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind14.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind14.Location = New System.Drawing.Point(42, 363)
        Me.UDSmallBlind14.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind14.Name = "UDSmallBlind14"
        Me.UDSmallBlind14.ReadOnly = True
        Me.UDSmallBlind14.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind14.TabIndex = 71
        Me.UDSmallBlind14.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(15, 365)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(21, 18)
        Me.Label14.Text = "14"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind13
        '
        Me.UDBigBlind13.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind13.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind13.Location = New System.Drawing.Point(122, 337)
        Me.UDBigBlind13.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind13.Name = "UDBigBlind13"
        Me.UDBigBlind13.ReadOnly = True
        Me.UDBigBlind13.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind13.TabIndex = 70
        Me.UDBigBlind13.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind13
        '
        Me.UDSmallBlind13.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind13.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind13.Location = New System.Drawing.Point(42, 337)
        Me.UDSmallBlind13.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind13.Name = "UDSmallBlind13"
        Me.UDSmallBlind13.ReadOnly = True
        Me.UDSmallBlind13.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind13.TabIndex = 69
        Me.UDSmallBlind13.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(15, 339)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 18)
        Me.Label15.Text = "13"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind12
        '
        Me.UDBigBlind12.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind12.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind12.Location = New System.Drawing.Point(122, 311)
        Me.UDBigBlind12.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind12.Name = "UDBigBlind12"
        Me.UDBigBlind12.ReadOnly = True
        Me.UDBigBlind12.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind12.TabIndex = 68
        Me.UDBigBlind12.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind12
        '
        Me.UDSmallBlind12.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind12.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind12.Location = New System.Drawing.Point(42, 311)
        Me.UDSmallBlind12.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind12.Name = "UDSmallBlind12"
        Me.UDSmallBlind12.ReadOnly = True
        Me.UDSmallBlind12.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind12.TabIndex = 67
        Me.UDSmallBlind12.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(15, 313)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(21, 18)
        Me.Label16.Text = "12"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind15
        '
        Me.UDBigBlind15.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind15.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind15.Location = New System.Drawing.Point(122, 389)
        Me.UDBigBlind15.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind15.Name = "UDBigBlind15"
        Me.UDBigBlind15.ReadOnly = True
        Me.UDBigBlind15.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind15.TabIndex = 66
        Me.UDBigBlind15.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind15
        '
        Me.UDSmallBlind15.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind15.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind15.Location = New System.Drawing.Point(42, 389)
        Me.UDSmallBlind15.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind15.Name = "UDSmallBlind15"
        Me.UDSmallBlind15.ReadOnly = True
        Me.UDSmallBlind15.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind15.TabIndex = 65
        Me.UDSmallBlind15.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(15, 391)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(21, 18)
        Me.Label17.Text = "15"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind11
        '
        Me.UDBigBlind11.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind11.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind11.Location = New System.Drawing.Point(122, 285)
        Me.UDBigBlind11.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind11.Name = "UDBigBlind11"
        Me.UDBigBlind11.ReadOnly = True
        Me.UDBigBlind11.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind11.TabIndex = 64
        Me.UDBigBlind11.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind11
        '
        Me.UDSmallBlind11.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind11.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind11.Location = New System.Drawing.Point(42, 285)
        Me.UDSmallBlind11.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind11.Name = "UDSmallBlind11"
        Me.UDSmallBlind11.ReadOnly = True
        Me.UDSmallBlind11.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind11.TabIndex = 63
        Me.UDSmallBlind11.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.Location = New System.Drawing.Point(15, 287)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(21, 18)
        Me.Label18.Text = "11"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind9
        '
        Me.UDBigBlind9.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind9.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind9.Location = New System.Drawing.Point(122, 234)
        Me.UDBigBlind9.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind9.Name = "UDBigBlind9"
        Me.UDBigBlind9.ReadOnly = True
        Me.UDBigBlind9.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind9.TabIndex = 37
        Me.UDBigBlind9.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind9
        '
        Me.UDSmallBlind9.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind9.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind9.Location = New System.Drawing.Point(42, 234)
        Me.UDSmallBlind9.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind9.Name = "UDSmallBlind9"
        Me.UDSmallBlind9.ReadOnly = True
        Me.UDSmallBlind9.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind9.TabIndex = 36
        Me.UDSmallBlind9.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(15, 236)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 18)
        Me.Label9.Text = "9"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind8
        '
        Me.UDBigBlind8.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind8.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind8.Location = New System.Drawing.Point(122, 208)
        Me.UDBigBlind8.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind8.Name = "UDBigBlind8"
        Me.UDBigBlind8.ReadOnly = True
        Me.UDBigBlind8.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind8.TabIndex = 35
        Me.UDBigBlind8.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind8
        '
        Me.UDSmallBlind8.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind8.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind8.Location = New System.Drawing.Point(42, 208)
        Me.UDSmallBlind8.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind8.Name = "UDSmallBlind8"
        Me.UDSmallBlind8.ReadOnly = True
        Me.UDSmallBlind8.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind8.TabIndex = 34
        Me.UDSmallBlind8.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(15, 210)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 18)
        Me.Label10.Text = "8"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind7
        '
        Me.UDBigBlind7.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind7.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind7.Location = New System.Drawing.Point(122, 182)
        Me.UDBigBlind7.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind7.Name = "UDBigBlind7"
        Me.UDBigBlind7.ReadOnly = True
        Me.UDBigBlind7.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind7.TabIndex = 33
        Me.UDBigBlind7.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind7
        '
        Me.UDSmallBlind7.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind7.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind7.Location = New System.Drawing.Point(42, 182)
        Me.UDSmallBlind7.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind7.Name = "UDSmallBlind7"
        Me.UDSmallBlind7.ReadOnly = True
        Me.UDSmallBlind7.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind7.TabIndex = 32
        Me.UDSmallBlind7.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(15, 184)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 18)
        Me.Label11.Text = "7"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind10
        '
        Me.UDBigBlind10.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind10.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind10.Location = New System.Drawing.Point(122, 260)
        Me.UDBigBlind10.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind10.Name = "UDBigBlind10"
        Me.UDBigBlind10.ReadOnly = True
        Me.UDBigBlind10.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind10.TabIndex = 31
        Me.UDBigBlind10.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind10
        '
        Me.UDSmallBlind10.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind10.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind10.Location = New System.Drawing.Point(42, 260)
        Me.UDSmallBlind10.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind10.Name = "UDSmallBlind10"
        Me.UDSmallBlind10.ReadOnly = True
        Me.UDSmallBlind10.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind10.TabIndex = 30
        Me.UDSmallBlind10.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(15, 262)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(21, 18)
        Me.Label12.Text = "10"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind6
        '
        Me.UDBigBlind6.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind6.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind6.Location = New System.Drawing.Point(122, 156)
        Me.UDBigBlind6.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind6.Name = "UDBigBlind6"
        Me.UDBigBlind6.ReadOnly = True
        Me.UDBigBlind6.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind6.TabIndex = 29
        Me.UDBigBlind6.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind6
        '
        Me.UDSmallBlind6.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind6.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind6.Location = New System.Drawing.Point(42, 156)
        Me.UDSmallBlind6.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind6.Name = "UDSmallBlind6"
        Me.UDSmallBlind6.ReadOnly = True
        Me.UDSmallBlind6.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind6.TabIndex = 28
        Me.UDSmallBlind6.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(15, 158)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 18)
        Me.Label13.Text = "6"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind4
        '
        Me.UDBigBlind4.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind4.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind4.Location = New System.Drawing.Point(122, 105)
        Me.UDBigBlind4.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind4.Name = "UDBigBlind4"
        Me.UDBigBlind4.ReadOnly = True
        Me.UDBigBlind4.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind4.TabIndex = 21
        Me.UDBigBlind4.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind4
        '
        Me.UDSmallBlind4.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind4.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind4.Location = New System.Drawing.Point(42, 105)
        Me.UDSmallBlind4.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind4.Name = "UDSmallBlind4"
        Me.UDSmallBlind4.ReadOnly = True
        Me.UDSmallBlind4.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind4.TabIndex = 20
        Me.UDSmallBlind4.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(15, 107)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 18)
        Me.Label8.Text = "4"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind3
        '
        Me.UDBigBlind3.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind3.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind3.Location = New System.Drawing.Point(122, 79)
        Me.UDBigBlind3.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind3.Name = "UDBigBlind3"
        Me.UDBigBlind3.ReadOnly = True
        Me.UDBigBlind3.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind3.TabIndex = 17
        Me.UDBigBlind3.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind3
        '
        Me.UDSmallBlind3.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind3.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind3.Location = New System.Drawing.Point(42, 79)
        Me.UDSmallBlind3.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind3.Name = "UDSmallBlind3"
        Me.UDSmallBlind3.ReadOnly = True
        Me.UDSmallBlind3.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind3.TabIndex = 16
        Me.UDSmallBlind3.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(15, 81)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 18)
        Me.Label7.Text = "3"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind2
        '
        Me.UDBigBlind2.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind2.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind2.Location = New System.Drawing.Point(122, 53)
        Me.UDBigBlind2.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind2.Name = "UDBigBlind2"
        Me.UDBigBlind2.ReadOnly = True
        Me.UDBigBlind2.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind2.TabIndex = 13
        Me.UDBigBlind2.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind2
        '
        Me.UDSmallBlind2.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind2.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind2.Location = New System.Drawing.Point(42, 53)
        Me.UDSmallBlind2.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind2.Name = "UDSmallBlind2"
        Me.UDSmallBlind2.ReadOnly = True
        Me.UDSmallBlind2.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind2.TabIndex = 12
        Me.UDSmallBlind2.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(15, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 18)
        Me.Label6.Text = "2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind5
        '
        Me.UDBigBlind5.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind5.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind5.Location = New System.Drawing.Point(122, 131)
        Me.UDBigBlind5.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind5.Name = "UDBigBlind5"
        Me.UDBigBlind5.ReadOnly = True
        Me.UDBigBlind5.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind5.TabIndex = 9
        Me.UDBigBlind5.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind5
        '
        Me.UDSmallBlind5.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind5.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind5.Location = New System.Drawing.Point(42, 131)
        Me.UDSmallBlind5.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind5.Name = "UDSmallBlind5"
        Me.UDSmallBlind5.ReadOnly = True
        Me.UDSmallBlind5.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind5.TabIndex = 8
        Me.UDSmallBlind5.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(15, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 18)
        Me.Label5.Text = "5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UDBigBlind1
        '
        Me.UDBigBlind1.BackColor = System.Drawing.Color.Black
        Me.UDBigBlind1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDBigBlind1.ForeColor = System.Drawing.Color.White
        Me.UDBigBlind1.Location = New System.Drawing.Point(122, 27)
        Me.UDBigBlind1.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDBigBlind1.Name = "UDBigBlind1"
        Me.UDBigBlind1.ReadOnly = True
        Me.UDBigBlind1.Size = New System.Drawing.Size(60, 20)
        Me.UDBigBlind1.TabIndex = 6
        Me.UDBigBlind1.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'UDSmallBlind1
        '
        Me.UDSmallBlind1.BackColor = System.Drawing.Color.Black
        Me.UDSmallBlind1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.UDSmallBlind1.ForeColor = System.Drawing.Color.White
        Me.UDSmallBlind1.Location = New System.Drawing.Point(42, 27)
        Me.UDSmallBlind1.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.UDSmallBlind1.Name = "UDSmallBlind1"
        Me.UDSmallBlind1.ReadOnly = True
        Me.UDSmallBlind1.Size = New System.Drawing.Size(60, 20)
        Me.UDSmallBlind1.TabIndex = 5
        Me.UDSmallBlind1.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(15, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 18)
        Me.Label4.Text = "1"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(122, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 15)
        Me.Label3.Text = "Big"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(42, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 15)
        Me.Label2.Text = "Small"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'VScrollBarBlinds
        '
        Me.VScrollBarBlinds.LargeChange = 15
        Me.VScrollBarBlinds.Location = New System.Drawing.Point(216, 0)
        Me.VScrollBarBlinds.Maximum = 220
        Me.VScrollBarBlinds.Name = "VScrollBarBlinds"
        Me.VScrollBarBlinds.Size = New System.Drawing.Size(16, 142)
        Me.VScrollBarBlinds.SmallChange = 7
        Me.VScrollBarBlinds.TabIndex = 3
        '
        'FormBlinds
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UpDownBlindTime)
        Me.Controls.Add(Me.GroupBox2)
        Me.ForeColor = System.Drawing.Color.White
        Me.KeyPreview = True
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "FormBlinds"
        Me.Text = "Blinds"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.PanelBlindsScroll.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents SoundPlayer1 As OpenNETCF.Media.SoundPlayer
    Friend WithEvents GroupBox2 As OpenNETCF.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UpDownBlindTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ButtonWarningSound As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents GroupBox1 As OpenNETCF.Windows.Forms.GroupBox
    Friend WithEvents ButtonBlindSound As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents TextBoxWarningSound As OpenNETCF.Windows.Forms.TextBox2
    Friend WithEvents TextBoxBlindSound As OpenNETCF.Windows.Forms.TextBox2
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PanelBlindsScroll As System.Windows.Forms.Panel
    Friend WithEvents VScrollBarBlinds As System.Windows.Forms.VScrollBar
    Friend WithEvents UDBigBlind1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents UDBigBlind11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UDSmallBlind11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class
