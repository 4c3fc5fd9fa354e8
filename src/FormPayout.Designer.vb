<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPayout
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.PrizePercentUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.LabelPrize1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PrizePercentUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.LabelPrize2 = New System.Windows.Forms.Label
        Me.PrizePercentUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.LabelPrize4 = New System.Windows.Forms.Label
        Me.PrizePercentUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.LabelPrize3 = New System.Windows.Forms.Label
        Me.PrizePercentUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.LabelPrize8 = New System.Windows.Forms.Label
        Me.PrizePercentUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.LabelPrize7 = New System.Windows.Forms.Label
        Me.PrizePercentUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.LabelPrize6 = New System.Windows.Forms.Label
        Me.PrizePercentUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.LabelPrize5 = New System.Windows.Forms.Label
        Me.PrizePercentUpDown10 = New System.Windows.Forms.NumericUpDown
        Me.Label18 = New System.Windows.Forms.Label
        Me.LabelPrize10 = New System.Windows.Forms.Label
        Me.PrizePercentUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.LabelPrize9 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelTotalPayout = New System.Windows.Forms.Label
        Me.PrizePoolScroll = New System.Windows.Forms.HScrollBar
        Me.LabelPrizePool = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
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
        Me.MenuItem4.Text = "Chips"
        '
        'PrizePercentUpDown1
        '
        Me.PrizePercentUpDown1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.PrizePercentUpDown1.Location = New System.Drawing.Point(22, 43)
        Me.PrizePercentUpDown1.Name = "PrizePercentUpDown1"
        Me.PrizePercentUpDown1.ReadOnly = True
        Me.PrizePercentUpDown1.Size = New System.Drawing.Size(50, 20)
        Me.PrizePercentUpDown1.TabIndex = 3
        '
        'LabelPrize1
        '
        Me.LabelPrize1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelPrize1.ForeColor = System.Drawing.Color.White
        Me.LabelPrize1.Location = New System.Drawing.Point(74, 46)
        Me.LabelPrize1.Name = "LabelPrize1"
        Me.LabelPrize1.Size = New System.Drawing.Size(100, 15)
        Me.LabelPrize1.Tag = "0"
        Me.LabelPrize1.Text = "% = $0"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(2, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 15)
        Me.Label2.Text = "1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PrizePercentUpDown2
        '
        Me.PrizePercentUpDown2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.PrizePercentUpDown2.Location = New System.Drawing.Point(22, 65)
        Me.PrizePercentUpDown2.Name = "PrizePercentUpDown2"
        Me.PrizePercentUpDown2.ReadOnly = True
        Me.PrizePercentUpDown2.Size = New System.Drawing.Size(50, 20)
        Me.PrizePercentUpDown2.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(2, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 15)
        Me.Label3.Text = "2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPrize2
        '
        Me.LabelPrize2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelPrize2.ForeColor = System.Drawing.Color.White
        Me.LabelPrize2.Location = New System.Drawing.Point(74, 68)
        Me.LabelPrize2.Name = "LabelPrize2"
        Me.LabelPrize2.Size = New System.Drawing.Size(100, 15)
        Me.LabelPrize2.Tag = "0"
        Me.LabelPrize2.Text = "% = $0"
        '
        'PrizePercentUpDown4
        '
        Me.PrizePercentUpDown4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.PrizePercentUpDown4.Location = New System.Drawing.Point(22, 109)
        Me.PrizePercentUpDown4.Name = "PrizePercentUpDown4"
        Me.PrizePercentUpDown4.ReadOnly = True
        Me.PrizePercentUpDown4.Size = New System.Drawing.Size(50, 20)
        Me.PrizePercentUpDown4.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(2, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 15)
        Me.Label6.Text = "4"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPrize4
        '
        Me.LabelPrize4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelPrize4.ForeColor = System.Drawing.Color.White
        Me.LabelPrize4.Location = New System.Drawing.Point(74, 112)
        Me.LabelPrize4.Name = "LabelPrize4"
        Me.LabelPrize4.Size = New System.Drawing.Size(100, 15)
        Me.LabelPrize4.Tag = "0"
        Me.LabelPrize4.Text = "% = $0"
        '
        'PrizePercentUpDown3
        '
        Me.PrizePercentUpDown3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.PrizePercentUpDown3.Location = New System.Drawing.Point(22, 87)
        Me.PrizePercentUpDown3.Name = "PrizePercentUpDown3"
        Me.PrizePercentUpDown3.ReadOnly = True
        Me.PrizePercentUpDown3.Size = New System.Drawing.Size(50, 20)
        Me.PrizePercentUpDown3.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(2, 90)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 15)
        Me.Label8.Text = "3"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPrize3
        '
        Me.LabelPrize3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelPrize3.ForeColor = System.Drawing.Color.White
        Me.LabelPrize3.Location = New System.Drawing.Point(74, 90)
        Me.LabelPrize3.Name = "LabelPrize3"
        Me.LabelPrize3.Size = New System.Drawing.Size(100, 15)
        Me.LabelPrize3.Tag = "0"
        Me.LabelPrize3.Text = "% = $0"
        '
        'PrizePercentUpDown8
        '
        Me.PrizePercentUpDown8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.PrizePercentUpDown8.Location = New System.Drawing.Point(22, 197)
        Me.PrizePercentUpDown8.Name = "PrizePercentUpDown8"
        Me.PrizePercentUpDown8.ReadOnly = True
        Me.PrizePercentUpDown8.Size = New System.Drawing.Size(50, 20)
        Me.PrizePercentUpDown8.TabIndex = 33
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(2, 200)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 15)
        Me.Label10.Text = "8"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPrize8
        '
        Me.LabelPrize8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelPrize8.ForeColor = System.Drawing.Color.White
        Me.LabelPrize8.Location = New System.Drawing.Point(74, 200)
        Me.LabelPrize8.Name = "LabelPrize8"
        Me.LabelPrize8.Size = New System.Drawing.Size(100, 15)
        Me.LabelPrize8.Tag = "0"
        Me.LabelPrize8.Text = "% = $0"
        '
        'PrizePercentUpDown7
        '
        Me.PrizePercentUpDown7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.PrizePercentUpDown7.Location = New System.Drawing.Point(22, 175)
        Me.PrizePercentUpDown7.Name = "PrizePercentUpDown7"
        Me.PrizePercentUpDown7.ReadOnly = True
        Me.PrizePercentUpDown7.Size = New System.Drawing.Size(50, 20)
        Me.PrizePercentUpDown7.TabIndex = 32
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(2, 178)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 15)
        Me.Label12.Text = "7"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPrize7
        '
        Me.LabelPrize7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelPrize7.ForeColor = System.Drawing.Color.White
        Me.LabelPrize7.Location = New System.Drawing.Point(74, 178)
        Me.LabelPrize7.Name = "LabelPrize7"
        Me.LabelPrize7.Size = New System.Drawing.Size(100, 15)
        Me.LabelPrize7.Tag = "0"
        Me.LabelPrize7.Text = "% = $0"
        '
        'PrizePercentUpDown6
        '
        Me.PrizePercentUpDown6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.PrizePercentUpDown6.Location = New System.Drawing.Point(22, 153)
        Me.PrizePercentUpDown6.Name = "PrizePercentUpDown6"
        Me.PrizePercentUpDown6.ReadOnly = True
        Me.PrizePercentUpDown6.Size = New System.Drawing.Size(50, 20)
        Me.PrizePercentUpDown6.TabIndex = 31
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(2, 156)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 15)
        Me.Label14.Text = "6"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPrize6
        '
        Me.LabelPrize6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelPrize6.ForeColor = System.Drawing.Color.White
        Me.LabelPrize6.Location = New System.Drawing.Point(74, 156)
        Me.LabelPrize6.Name = "LabelPrize6"
        Me.LabelPrize6.Size = New System.Drawing.Size(100, 15)
        Me.LabelPrize6.Tag = "0"
        Me.LabelPrize6.Text = "% = $0"
        '
        'PrizePercentUpDown5
        '
        Me.PrizePercentUpDown5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.PrizePercentUpDown5.Location = New System.Drawing.Point(22, 131)
        Me.PrizePercentUpDown5.Name = "PrizePercentUpDown5"
        Me.PrizePercentUpDown5.ReadOnly = True
        Me.PrizePercentUpDown5.Size = New System.Drawing.Size(50, 20)
        Me.PrizePercentUpDown5.TabIndex = 30
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(2, 134)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 15)
        Me.Label16.Text = "5"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPrize5
        '
        Me.LabelPrize5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelPrize5.ForeColor = System.Drawing.Color.White
        Me.LabelPrize5.Location = New System.Drawing.Point(74, 134)
        Me.LabelPrize5.Name = "LabelPrize5"
        Me.LabelPrize5.Size = New System.Drawing.Size(100, 15)
        Me.LabelPrize5.Tag = "0"
        Me.LabelPrize5.Text = "% = $0"
        '
        'PrizePercentUpDown10
        '
        Me.PrizePercentUpDown10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.PrizePercentUpDown10.Location = New System.Drawing.Point(22, 241)
        Me.PrizePercentUpDown10.Name = "PrizePercentUpDown10"
        Me.PrizePercentUpDown10.ReadOnly = True
        Me.PrizePercentUpDown10.Size = New System.Drawing.Size(50, 20)
        Me.PrizePercentUpDown10.TabIndex = 47
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(2, 244)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 15)
        Me.Label18.Text = "10"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPrize10
        '
        Me.LabelPrize10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelPrize10.ForeColor = System.Drawing.Color.White
        Me.LabelPrize10.Location = New System.Drawing.Point(74, 244)
        Me.LabelPrize10.Name = "LabelPrize10"
        Me.LabelPrize10.Size = New System.Drawing.Size(100, 15)
        Me.LabelPrize10.Tag = "0"
        Me.LabelPrize10.Text = "% = $0"
        '
        'PrizePercentUpDown9
        '
        Me.PrizePercentUpDown9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.PrizePercentUpDown9.Location = New System.Drawing.Point(22, 219)
        Me.PrizePercentUpDown9.Name = "PrizePercentUpDown9"
        Me.PrizePercentUpDown9.ReadOnly = True
        Me.PrizePercentUpDown9.Size = New System.Drawing.Size(50, 20)
        Me.PrizePercentUpDown9.TabIndex = 46
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(2, 222)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(20, 15)
        Me.Label20.Text = "9"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPrize9
        '
        Me.LabelPrize9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelPrize9.ForeColor = System.Drawing.Color.White
        Me.LabelPrize9.Location = New System.Drawing.Point(74, 222)
        Me.LabelPrize9.Name = "LabelPrize9"
        Me.LabelPrize9.Size = New System.Drawing.Size(100, 15)
        Me.LabelPrize9.Tag = "0"
        Me.LabelPrize9.Text = "% = $0"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(157, 121)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 28)
        Me.Label1.Text = "Total Prize Payout"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelTotalPayout
        '
        Me.LabelTotalPayout.BackColor = System.Drawing.Color.White
        Me.LabelTotalPayout.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelTotalPayout.ForeColor = System.Drawing.Color.Black
        Me.LabelTotalPayout.Location = New System.Drawing.Point(157, 149)
        Me.LabelTotalPayout.Name = "LabelTotalPayout"
        Me.LabelTotalPayout.Size = New System.Drawing.Size(80, 16)
        Me.LabelTotalPayout.Tag = "0"
        Me.LabelTotalPayout.Text = "$0"
        Me.LabelTotalPayout.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PrizePoolScroll
        '
        Me.PrizePoolScroll.LargeChange = 50
        Me.PrizePoolScroll.Location = New System.Drawing.Point(22, 20)
        Me.PrizePoolScroll.Maximum = 750000
        Me.PrizePoolScroll.Name = "PrizePoolScroll"
        Me.PrizePoolScroll.Size = New System.Drawing.Size(202, 13)
        Me.PrizePoolScroll.TabIndex = 74
        '
        'LabelPrizePool
        '
        Me.LabelPrizePool.BackColor = System.Drawing.Color.White
        Me.LabelPrizePool.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelPrizePool.ForeColor = System.Drawing.Color.Black
        Me.LabelPrizePool.Location = New System.Drawing.Point(124, 3)
        Me.LabelPrizePool.Name = "LabelPrizePool"
        Me.LabelPrizePool.Size = New System.Drawing.Size(80, 16)
        Me.LabelPrizePool.Text = "$0"
        Me.LabelPrizePool.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(40, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 14)
        Me.Label5.Text = "Prize Pool"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FormPayout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelPrizePool)
        Me.Controls.Add(Me.PrizePoolScroll)
        Me.Controls.Add(Me.LabelTotalPayout)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PrizePercentUpDown10)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.LabelPrize10)
        Me.Controls.Add(Me.PrizePercentUpDown9)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.LabelPrize9)
        Me.Controls.Add(Me.PrizePercentUpDown8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LabelPrize8)
        Me.Controls.Add(Me.PrizePercentUpDown7)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.LabelPrize7)
        Me.Controls.Add(Me.PrizePercentUpDown6)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.LabelPrize6)
        Me.Controls.Add(Me.PrizePercentUpDown5)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.LabelPrize5)
        Me.Controls.Add(Me.PrizePercentUpDown4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LabelPrize4)
        Me.Controls.Add(Me.PrizePercentUpDown3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LabelPrize3)
        Me.Controls.Add(Me.PrizePercentUpDown2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LabelPrize2)
        Me.Controls.Add(Me.PrizePercentUpDown1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelPrize1)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "FormPayout"
        Me.Text = "Payout"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents PrizePercentUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelPrize1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PrizePercentUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelPrize2 As System.Windows.Forms.Label
    Friend WithEvents PrizePercentUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelPrize4 As System.Windows.Forms.Label
    Friend WithEvents PrizePercentUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LabelPrize3 As System.Windows.Forms.Label
    Friend WithEvents PrizePercentUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LabelPrize8 As System.Windows.Forms.Label
    Friend WithEvents PrizePercentUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LabelPrize7 As System.Windows.Forms.Label
    Friend WithEvents PrizePercentUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LabelPrize6 As System.Windows.Forms.Label
    Friend WithEvents PrizePercentUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LabelPrize5 As System.Windows.Forms.Label
    Friend WithEvents PrizePercentUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents LabelPrize10 As System.Windows.Forms.Label
    Friend WithEvents PrizePercentUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LabelPrize9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelTotalPayout As System.Windows.Forms.Label
    Friend WithEvents PrizePoolScroll As System.Windows.Forms.HScrollBar
    Friend WithEvents LabelPrizePool As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
