Imports System.Drawing
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.PictureLogo = New OpenNETCF.Windows.Forms.PictureBox2
        Me.ButtonAction = New OpenNETCF.Windows.Forms.Button2
        Me.ButtonBlinds = New OpenNETCF.Windows.Forms.Button2
        Me.ButtonChips = New OpenNETCF.Windows.Forms.Button2
        Me.ButtonPayout = New OpenNETCF.Windows.Forms.Button2
        Me.Timer1 = New System.Windows.Forms.Timer
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelVer = New System.Windows.Forms.Label
        Me.LabelRegistration = New System.Windows.Forms.Label
        Me.PanelMain = New System.Windows.Forms.Panel
        Me.PanelReg = New System.Windows.Forms.Panel
        Me.TextBoxUserName = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxKey = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ButtonOK = New OpenNETCF.Windows.Forms.Button2
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.PanelMain.SuspendLayout()
        Me.PanelReg.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureLogo
        '
        Me.PictureLogo.Image = CType(resources.GetObject("PictureLogo.Image"), System.Drawing.Image)
        Me.PictureLogo.Location = New System.Drawing.Point(27, 3)
        Me.PictureLogo.Name = "PictureLogo"
        Me.PictureLogo.Size = New System.Drawing.Size(187, 187)
        Me.PictureLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'ButtonAction
        '
        Me.ButtonAction.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonAction.BackgroundImage = CType(resources.GetObject("ButtonAction.BackgroundImage"), System.Drawing.Image)
        Me.ButtonAction.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonAction.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonAction.ImageIndex = -1
        Me.ButtonAction.ImageList = Nothing
        Me.ButtonAction.Location = New System.Drawing.Point(24, 145)
        Me.ButtonAction.Name = "ButtonAction"
        Me.ButtonAction.Size = New System.Drawing.Size(83, 20)
        Me.ButtonAction.TabIndex = 6
        Me.ButtonAction.Text = "Action"
        '
        'ButtonBlinds
        '
        Me.ButtonBlinds.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonBlinds.BackgroundImage = CType(resources.GetObject("ButtonBlinds.BackgroundImage"), System.Drawing.Image)
        Me.ButtonBlinds.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonBlinds.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonBlinds.ImageIndex = -1
        Me.ButtonBlinds.ImageList = Nothing
        Me.ButtonBlinds.Location = New System.Drawing.Point(24, 170)
        Me.ButtonBlinds.Name = "ButtonBlinds"
        Me.ButtonBlinds.Size = New System.Drawing.Size(83, 20)
        Me.ButtonBlinds.TabIndex = 7
        Me.ButtonBlinds.Text = "Blinds"
        '
        'ButtonChips
        '
        Me.ButtonChips.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonChips.BackgroundImage = CType(resources.GetObject("ButtonChips.BackgroundImage"), System.Drawing.Image)
        Me.ButtonChips.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonChips.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonChips.ImageIndex = -1
        Me.ButtonChips.ImageList = Nothing
        Me.ButtonChips.Location = New System.Drawing.Point(128, 145)
        Me.ButtonChips.Name = "ButtonChips"
        Me.ButtonChips.Size = New System.Drawing.Size(83, 20)
        Me.ButtonChips.TabIndex = 8
        Me.ButtonChips.Text = "Chips"
        '
        'ButtonPayout
        '
        Me.ButtonPayout.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonPayout.BackgroundImage = CType(resources.GetObject("ButtonPayout.BackgroundImage"), System.Drawing.Image)
        Me.ButtonPayout.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonPayout.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonPayout.ImageIndex = -1
        Me.ButtonPayout.ImageList = Nothing
        Me.ButtonPayout.Location = New System.Drawing.Point(128, 170)
        Me.ButtonPayout.Name = "ButtonPayout"
        Me.ButtonPayout.Size = New System.Drawing.Size(83, 20)
        Me.ButtonPayout.TabIndex = 9
        Me.ButtonPayout.Text = "Payout"
        '
        'Timer1
        '
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(15, 269)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(209, 12)
        Me.Label1.Text = "Copyright © 2007 Contoso Labs"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(15, 280)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(209, 12)
        Me.Label2.Text = "www.contoso.example"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelVer
        '
        Me.LabelVer.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.LabelVer.ForeColor = System.Drawing.Color.White
        Me.LabelVer.Location = New System.Drawing.Point(93, 178)
        Me.LabelVer.Name = "LabelVer"
        Me.LabelVer.Size = New System.Drawing.Size(55, 10)
        Me.LabelVer.Text = "Ver 1.0.0.0"
        Me.LabelVer.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelRegistration
        '
        Me.LabelRegistration.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.LabelRegistration.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.LabelRegistration.ForeColor = System.Drawing.Color.White
        Me.LabelRegistration.Location = New System.Drawing.Point(3, 125)
        Me.LabelRegistration.Name = "LabelRegistration"
        Me.LabelRegistration.Size = New System.Drawing.Size(234, 12)
        Me.LabelRegistration.Text = "Registered to:  Jane Sample"
        Me.LabelRegistration.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PanelMain
        '
        Me.PanelMain.BackColor = System.Drawing.Color.Black
        Me.PanelMain.Controls.Add(Me.ButtonAction)
        Me.PanelMain.Controls.Add(Me.LabelRegistration)
        Me.PanelMain.Controls.Add(Me.ButtonPayout)
        Me.PanelMain.Controls.Add(Me.ButtonBlinds)
        Me.PanelMain.Controls.Add(Me.ButtonChips)
        Me.PanelMain.Location = New System.Drawing.Point(0, 66)
        Me.PanelMain.Name = "PanelMain"
        Me.PanelMain.Size = New System.Drawing.Size(240, 194)
        '
        'PanelReg
        '
        Me.PanelReg.BackColor = System.Drawing.Color.Black
        Me.PanelReg.Controls.Add(Me.TextBoxUserName)
        Me.PanelReg.Controls.Add(Me.Label6)
        Me.PanelReg.Controls.Add(Me.TextBoxKey)
        Me.PanelReg.Controls.Add(Me.Label5)
        Me.PanelReg.Controls.Add(Me.ButtonOK)
        Me.PanelReg.Location = New System.Drawing.Point(0, 96)
        Me.PanelReg.Name = "PanelReg"
        Me.PanelReg.Size = New System.Drawing.Size(240, 168)
        '
        'TextBoxUserName
        '
        Me.TextBoxUserName.BackColor = System.Drawing.Color.White
        Me.TextBoxUserName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBoxUserName.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.TextBoxUserName.ForeColor = System.Drawing.Color.Black
        Me.TextBoxUserName.Location = New System.Drawing.Point(91, 3)
        Me.TextBoxUserName.MaxLength = 100
        Me.TextBoxUserName.Name = "TextBoxUserName"
        Me.TextBoxUserName.Size = New System.Drawing.Size(135, 18)
        Me.TextBoxUserName.TabIndex = 14
        Me.TextBoxUserName.Text = "Jane Sample"
        Me.TextBoxUserName.WordWrap = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(15, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 12)
        Me.Label6.Text = "User Name:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBoxKey
        '
        Me.TextBoxKey.BackColor = System.Drawing.Color.White
        Me.TextBoxKey.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBoxKey.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.TextBoxKey.ForeColor = System.Drawing.Color.Black
        Me.TextBoxKey.Location = New System.Drawing.Point(91, 22)
        Me.TextBoxKey.MaxLength = 16
        Me.TextBoxKey.Name = "TextBoxKey"
        Me.TextBoxKey.Size = New System.Drawing.Size(135, 18)
        Me.TextBoxKey.TabIndex = 9
        Me.TextBoxKey.Text = "ABCDEF1234567890"
        Me.TextBoxKey.WordWrap = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(15, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 12)
        Me.Label5.Text = "Product Key:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonOK
        '
        Me.ButtonOK.BackgroundImage = CType(resources.GetObject("ButtonOK.BackgroundImage"), System.Drawing.Image)
        Me.ButtonOK.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonOK.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonOK.ImageIndex = -1
        Me.ButtonOK.ImageList = Nothing
        Me.ButtonOK.Location = New System.Drawing.Point(79, 44)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(83, 20)
        Me.ButtonOK.TabIndex = 8
        Me.ButtonOK.Text = "OK"
        '
        'InputPanel1
        '
        Me.InputPanel1.Enabled = True
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.LabelVer)
        Me.Controls.Add(Me.PictureLogo)
        Me.Controls.Add(Me.PanelMain)
        Me.Controls.Add(Me.PanelReg)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.MinimizeBox = False
        Me.Name = "FormMain"
        Me.Text = "Big Slick Mobile"
        Me.PanelMain.ResumeLayout(False)
        Me.PanelReg.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureLogo As OpenNETCF.Windows.Forms.PictureBox2
    Friend WithEvents ButtonAction As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents ButtonBlinds As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents ButtonChips As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents ButtonPayout As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents LabelVer As System.Windows.Forms.Label
    Friend WithEvents LabelRegistration As System.Windows.Forms.Label
    Friend WithEvents PanelMain As System.Windows.Forms.Panel
    Friend WithEvents PanelReg As System.Windows.Forms.Panel
    Friend WithEvents TextBoxKey As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOK As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxUserName As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel

End Class
