<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormAction
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private mainMenu1 As System.Windows.Forms.MainMenu
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAction))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelSmallBlind = New System.Windows.Forms.Label()
        Me.LabelLargeBlind = New System.Windows.Forms.Label()
        Me.ButtonBlindUp = New OpenNETCF.Windows.Forms.Button2()
        Me.ButtonBlindDown = New OpenNETCF.Windows.Forms.Button2()
        Me.ButtonReset = New OpenNETCF.Windows.Forms.Button2()
        Me.ButtonStart = New OpenNETCF.Windows.Forms.Button2()
        Me.ButtonStop = New OpenNETCF.Windows.Forms.Button2()
        Me.ChipPiece1 = New OpenNETCF.Windows.Forms.Button2()
        Me.ChipPiece2 = New OpenNETCF.Windows.Forms.Button2()
        Me.ChipPiece3 = New OpenNETCF.Windows.Forms.Button2()
        Me.ChipPiece4 = New OpenNETCF.Windows.Forms.Button2()
        Me.ChipPiece5 = New OpenNETCF.Windows.Forms.Button2()
        Me.Timer1 = New System.Windows.Forms.Timer()
        Me.CurrentLevelText = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        '
        'MenuItem1
        '
        Me.MenuItem1.MenuItems.Add(Me.MenuItem3)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem4)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem5)
        Me.MenuItem1.Text = "View"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "Blinds"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "Chips"
        '
        'MenuItem5
        '
        Me.MenuItem5.Text = "Payout"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(11, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 81)
        Me.Label1.Text = "00:00"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelSmallBlind
        '
        Me.LabelSmallBlind.BackColor = System.Drawing.Color.Firebrick
        Me.LabelSmallBlind.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.LabelSmallBlind.ForeColor = System.Drawing.Color.White
        Me.LabelSmallBlind.Location = New System.Drawing.Point(11, 11)
        Me.LabelSmallBlind.Name = "LabelSmallBlind"
        Me.LabelSmallBlind.Size = New System.Drawing.Size(92, 36)
        Me.LabelSmallBlind.Text = "100"
        Me.LabelSmallBlind.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelLargeBlind
        '
        Me.LabelLargeBlind.BackColor = System.Drawing.Color.MediumBlue
        Me.LabelLargeBlind.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.LabelLargeBlind.ForeColor = System.Drawing.Color.White
        Me.LabelLargeBlind.Location = New System.Drawing.Point(139, 11)
        Me.LabelLargeBlind.Name = "LabelLargeBlind"
        Me.LabelLargeBlind.Size = New System.Drawing.Size(92, 36)
        Me.LabelLargeBlind.Text = "200"
        Me.LabelLargeBlind.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonBlindUp
        '
        Me.ButtonBlindUp.BackgroundImage = CType(resources.GetObject("ButtonBlindUp.BackgroundImage"), System.Drawing.Image)
        Me.ButtonBlindUp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBlindUp.ImageIndex = -1
        Me.ButtonBlindUp.ImageList = Nothing
        Me.ButtonBlindUp.Location = New System.Drawing.Point(111, 11)
        Me.ButtonBlindUp.Name = "ButtonBlindUp"
        Me.ButtonBlindUp.Size = New System.Drawing.Size(20, 15)
        Me.ButtonBlindUp.TabIndex = 10
        '
        'ButtonBlindDown
        '
        Me.ButtonBlindDown.BackgroundImage = CType(resources.GetObject("ButtonBlindDown.BackgroundImage"), System.Drawing.Image)
        Me.ButtonBlindDown.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBlindDown.ImageIndex = -1
        Me.ButtonBlindDown.ImageList = Nothing
        Me.ButtonBlindDown.Location = New System.Drawing.Point(111, 32)
        Me.ButtonBlindDown.Name = "ButtonBlindDown"
        Me.ButtonBlindDown.Size = New System.Drawing.Size(20, 15)
        Me.ButtonBlindDown.TabIndex = 11
        '
        'ButtonReset
        '
        Me.ButtonReset.BackgroundImage = CType(resources.GetObject("ButtonReset.BackgroundImage"), System.Drawing.Image)
        Me.ButtonReset.BorderColor = System.Drawing.Color.White
        Me.ButtonReset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ButtonReset.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonReset.ImageIndex = -1
        Me.ButtonReset.ImageList = Nothing
        Me.ButtonReset.Location = New System.Drawing.Point(156, 165)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(58, 24)
        Me.ButtonReset.TabIndex = 12
        Me.ButtonReset.Text = "Reset"
        '
        'ButtonStart
        '
        Me.ButtonStart.BackgroundImage = CType(resources.GetObject("ButtonStart.BackgroundImage"), System.Drawing.Image)
        Me.ButtonStart.BorderColor = System.Drawing.Color.White
        Me.ButtonStart.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ButtonStart.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonStart.ImageIndex = -1
        Me.ButtonStart.ImageList = Nothing
        Me.ButtonStart.Location = New System.Drawing.Point(28, 165)
        Me.ButtonStart.Name = "ButtonStart"
        Me.ButtonStart.Size = New System.Drawing.Size(58, 24)
        Me.ButtonStart.TabIndex = 13
        Me.ButtonStart.Text = "Start"
        '
        'ButtonStop
        '
        Me.ButtonStop.BackgroundImage = CType(resources.GetObject("ButtonStop.BackgroundImage"), System.Drawing.Image)
        Me.ButtonStop.BorderColor = System.Drawing.Color.White
        Me.ButtonStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ButtonStop.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonStop.ImageIndex = -1
        Me.ButtonStop.ImageList = Nothing
        Me.ButtonStop.Location = New System.Drawing.Point(92, 165)
        Me.ButtonStop.Name = "ButtonStop"
        Me.ButtonStop.Size = New System.Drawing.Size(58, 24)
        Me.ButtonStop.TabIndex = 17
        Me.ButtonStop.Text = "Stop"
        '
        'ChipPiece1
        '
        Me.ChipPiece1.BackColor = System.Drawing.Color.Black
        Me.ChipPiece1.BackgroundImage = CType(resources.GetObject("ChipPiece1.BackgroundImage"), System.Drawing.Image)
        Me.ChipPiece1.DisabledBorderColor = System.Drawing.Color.Black
        Me.ChipPiece1.DisabledForeColor = System.Drawing.Color.Black
        Me.ChipPiece1.Enabled = False
        Me.ChipPiece1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ChipPiece1.ForeColor = System.Drawing.Color.Black
        Me.ChipPiece1.ImageIndex = -1
        Me.ChipPiece1.ImageList = Nothing
        Me.ChipPiece1.Location = New System.Drawing.Point(2, 230)
        Me.ChipPiece1.Name = "ChipPiece1"
        Me.ChipPiece1.Size = New System.Drawing.Size(47, 35)
        Me.ChipPiece1.TabIndex = 31
        Me.ChipPiece1.TabStop = False
        Me.ChipPiece1.Text = " 5"
        Me.ChipPiece1.TransparentImage = False
        '
        'ChipPiece2
        '
        Me.ChipPiece2.BackColor = System.Drawing.Color.Black
        Me.ChipPiece2.BackgroundImage = CType(resources.GetObject("ChipPiece2.BackgroundImage"), System.Drawing.Image)
        Me.ChipPiece2.DisabledBorderColor = System.Drawing.Color.Black
        Me.ChipPiece2.DisabledForeColor = System.Drawing.Color.Black
        Me.ChipPiece2.Enabled = False
        Me.ChipPiece2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ChipPiece2.ForeColor = System.Drawing.Color.Black
        Me.ChipPiece2.ImageIndex = -1
        Me.ChipPiece2.ImageList = Nothing
        Me.ChipPiece2.Location = New System.Drawing.Point(49, 230)
        Me.ChipPiece2.Name = "ChipPiece2"
        Me.ChipPiece2.Size = New System.Drawing.Size(47, 35)
        Me.ChipPiece2.TabIndex = 32
        Me.ChipPiece2.TabStop = False
        Me.ChipPiece2.Text = " 10"
        Me.ChipPiece2.TransparentImage = False
        '
        'ChipPiece3
        '
        Me.ChipPiece3.BackColor = System.Drawing.Color.Black
        Me.ChipPiece3.BackgroundImage = CType(resources.GetObject("ChipPiece3.BackgroundImage"), System.Drawing.Image)
        Me.ChipPiece3.DisabledBorderColor = System.Drawing.Color.Black
        Me.ChipPiece3.DisabledForeColor = System.Drawing.Color.Black
        Me.ChipPiece3.Enabled = False
        Me.ChipPiece3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ChipPiece3.ForeColor = System.Drawing.Color.Black
        Me.ChipPiece3.ImageIndex = -1
        Me.ChipPiece3.ImageList = Nothing
        Me.ChipPiece3.Location = New System.Drawing.Point(96, 230)
        Me.ChipPiece3.Name = "ChipPiece3"
        Me.ChipPiece3.Size = New System.Drawing.Size(47, 35)
        Me.ChipPiece3.TabIndex = 33
        Me.ChipPiece3.TabStop = False
        Me.ChipPiece3.Text = " 25"
        Me.ChipPiece3.TransparentImage = False
        '
        'ChipPiece4
        '
        Me.ChipPiece4.BackColor = System.Drawing.Color.Black
        Me.ChipPiece4.BackgroundImage = CType(resources.GetObject("ChipPiece4.BackgroundImage"), System.Drawing.Image)
        Me.ChipPiece4.DisabledBorderColor = System.Drawing.Color.Black
        Me.ChipPiece4.DisabledForeColor = System.Drawing.Color.Black
        Me.ChipPiece4.Enabled = False
        Me.ChipPiece4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ChipPiece4.ForeColor = System.Drawing.Color.Black
        Me.ChipPiece4.ImageIndex = -1
        Me.ChipPiece4.ImageList = Nothing
        Me.ChipPiece4.Location = New System.Drawing.Point(143, 230)
        Me.ChipPiece4.Name = "ChipPiece4"
        Me.ChipPiece4.Size = New System.Drawing.Size(47, 35)
        Me.ChipPiece4.TabIndex = 34
        Me.ChipPiece4.TabStop = False
        Me.ChipPiece4.Text = " 50"
        Me.ChipPiece4.TransparentImage = False
        '
        'ChipPiece5
        '
        Me.ChipPiece5.BackColor = System.Drawing.Color.Black
        Me.ChipPiece5.BackgroundImage = CType(resources.GetObject("ChipPiece5.BackgroundImage"), System.Drawing.Image)
        Me.ChipPiece5.DisabledBorderColor = System.Drawing.Color.Black
        Me.ChipPiece5.DisabledForeColor = System.Drawing.Color.Black
        Me.ChipPiece5.Enabled = False
        Me.ChipPiece5.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ChipPiece5.ForeColor = System.Drawing.Color.Black
        Me.ChipPiece5.ImageIndex = -1
        Me.ChipPiece5.ImageList = Nothing
        Me.ChipPiece5.Location = New System.Drawing.Point(190, 230)
        Me.ChipPiece5.Name = "ChipPiece5"
        Me.ChipPiece5.Size = New System.Drawing.Size(47, 35)
        Me.ChipPiece5.TabIndex = 35
        Me.ChipPiece5.TabStop = False
        Me.ChipPiece5.Text = " 100"
        Me.ChipPiece5.TransparentImage = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'CurrentLevelText
        '
        Me.CurrentLevelText.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CurrentLevelText.ForeColor = System.Drawing.Color.White
        Me.CurrentLevelText.Location = New System.Drawing.Point(54, 50)
        Me.CurrentLevelText.Name = "CurrentLevelText"
        Me.CurrentLevelText.Size = New System.Drawing.Size(133, 17)
        Me.CurrentLevelText.Text = "Blind Level: 1"
        Me.CurrentLevelText.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FormAction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.CurrentLevelText)
        Me.Controls.Add(Me.ChipPiece5)
        Me.Controls.Add(Me.ChipPiece4)
        Me.Controls.Add(Me.ChipPiece3)
        Me.Controls.Add(Me.ChipPiece2)
        Me.Controls.Add(Me.ChipPiece1)
        Me.Controls.Add(Me.ButtonStop)
        Me.Controls.Add(Me.ButtonStart)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.ButtonBlindDown)
        Me.Controls.Add(Me.ButtonBlindUp)
        Me.Controls.Add(Me.LabelLargeBlind)
        Me.Controls.Add(Me.LabelSmallBlind)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "FormAction"
        Me.Text = "Action"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelSmallBlind As System.Windows.Forms.Label
    Friend WithEvents LabelLargeBlind As System.Windows.Forms.Label
    Friend WithEvents ButtonBlindUp As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents ButtonBlindDown As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents ButtonReset As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents ButtonStart As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents ButtonStop As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents ChipPiece1 As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents ChipPiece2 As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents ChipPiece3 As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents ChipPiece4 As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents ChipPiece5 As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CurrentLevelText As System.Windows.Forms.Label
End Class
