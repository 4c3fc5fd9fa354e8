Imports System.Drawing
Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoadSave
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LoadSave))
        Me.ButtonOK = New OpenNETCF.Windows.Forms.Button2
        Me.TextBoxTmtFile = New OpenNETCF.Windows.Forms.TextBox2
        Me.ButtonSpecific = New OpenNETCF.Windows.Forms.Button2
        Me.ButtonDefault = New OpenNETCF.Windows.Forms.Button2
        Me.LabelLoadSaveInfo = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonOK
        '
        Me.ButtonOK.BackgroundImage = CType(resources.GetObject("ButtonOK.BackgroundImage"), System.Drawing.Image)
        Me.ButtonOK.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonOK.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonOK.ImageIndex = -1
        Me.ButtonOK.ImageList = Nothing
        Me.ButtonOK.Location = New System.Drawing.Point(52, 106)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(83, 20)
        Me.ButtonOK.TabIndex = 7
        Me.ButtonOK.Text = "OK"
        '
        'TextBoxTmtFile
        '
        Me.TextBoxTmtFile.CharacterCasing = OpenNETCF.Windows.Forms.CharacterCasing.Normal
        Me.TextBoxTmtFile.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxTmtFile.Location = New System.Drawing.Point(13, 32)
        Me.TextBoxTmtFile.Name = "TextBoxTmtFile"
        Me.TextBoxTmtFile.ReadOnly = True
        Me.TextBoxTmtFile.Size = New System.Drawing.Size(166, 19)
        Me.TextBoxTmtFile.TabIndex = 9
        Me.TextBoxTmtFile.WordWrap = False
        '
        'ButtonSpecific
        '
        Me.ButtonSpecific.BackgroundImage = CType(resources.GetObject("ButtonSpecific.BackgroundImage"), System.Drawing.Image)
        Me.ButtonSpecific.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonSpecific.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonSpecific.ImageIndex = -1
        Me.ButtonSpecific.ImageList = Nothing
        Me.ButtonSpecific.Location = New System.Drawing.Point(10, 54)
        Me.ButtonSpecific.Name = "ButtonSpecific"
        Me.ButtonSpecific.Size = New System.Drawing.Size(83, 20)
        Me.ButtonSpecific.TabIndex = 10
        Me.ButtonSpecific.Text = "Select..."
        '
        'ButtonDefault
        '
        Me.ButtonDefault.BackgroundImage = CType(resources.GetObject("ButtonDefault.BackgroundImage"), System.Drawing.Image)
        Me.ButtonDefault.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonDefault.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonDefault.ImageIndex = -1
        Me.ButtonDefault.ImageList = Nothing
        Me.ButtonDefault.Location = New System.Drawing.Point(93, 54)
        Me.ButtonDefault.Name = "ButtonDefault"
        Me.ButtonDefault.Size = New System.Drawing.Size(83, 20)
        Me.ButtonDefault.TabIndex = 11
        Me.ButtonDefault.Text = "Load Default"
        '
        'LabelLoadSaveInfo
        '
        Me.LabelLoadSaveInfo.BackColor = System.Drawing.Color.Black
        Me.LabelLoadSaveInfo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.LabelLoadSaveInfo.ForeColor = System.Drawing.Color.White
        Me.LabelLoadSaveInfo.Location = New System.Drawing.Point(13, 15)
        Me.LabelLoadSaveInfo.Name = "LabelLoadSaveInfo"
        Me.LabelLoadSaveInfo.Size = New System.Drawing.Size(153, 14)
        Me.LabelLoadSaveInfo.Text = "Select a tournament to load"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.ButtonSpecific)
        Me.Panel1.Controls.Add(Me.ButtonDefault)
        Me.Panel1.Controls.Add(Me.ButtonOK)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(186, 141)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Tournament Files|*.tmt"
        Me.OpenFileDialog1.InitialDirectory = "\My Documents\Big Slick\"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Tournament Files|*.tmt"
        '
        'LoadSave
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(192, 147)
        Me.Controls.Add(Me.LabelLoadSaveInfo)
        Me.Controls.Add(Me.TextBoxTmtFile)
        Me.Controls.Add(Me.Panel1)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(24, 40)
        Me.Name = "LoadSave"
        Me.Text = "File"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonOK As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents TextBoxTmtFile As OpenNETCF.Windows.Forms.TextBox2
    Friend WithEvents ButtonSpecific As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents ButtonDefault As OpenNETCF.Windows.Forms.Button2
    Friend WithEvents LabelLoadSaveInfo As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
