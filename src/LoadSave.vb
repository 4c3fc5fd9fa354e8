''' <summary>
''' Lets the user choose which tournament file to load or save, storing the full path in
''' FormMain.CurrentTournamentFile and showing only its file name in the text box. The constructor's
''' mode string decides save or load behaviour for every button. The OK button only closes the
''' dialog, so the caller does the actual loading or saving with the path already stored.
''' </summary>
Public Class LoadSave
    ''' <summary>
    ''' Only the exact string "Save" selects save mode; any other value makes this a load dialog.
    ''' </summary>
    Dim LoadOrSave As String

    Public Sub New(ByVal param As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadOrSave = param
        ' The 24,40 offset is scaled by the screen ratios so the position follows the display
        ' size.
        Me.Location = New System.Drawing.Point(CInt(24 * Screen_Width_Ratio), CInt(40 * Screen_Height_Ratio))
        If LoadOrSave = "Save" Then
            Me.ButtonDefault.Text = "Save Default"
            Me.LabelLoadSaveInfo.Text = "Save Tournament as:"
            Me.TextBoxTmtFile.Text = System.IO.Path.GetFileName(FormMain.CurrentTournamentFile)
        End If
    End Sub

    Private Sub ButtonDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDefault.Click
        ' This works in either mode and overwrites any file picked earlier.
        FormMain.CurrentTournamentFile = Default_INI_File
        Me.TextBoxTmtFile.Text = System.IO.Path.GetFileName(FormMain.CurrentTournamentFile)
    End Sub

    Private Sub ButtonSpecific_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecific.Click
        If LoadOrSave = "Save" Then
            Me.SaveFileDialog1.InitialDirectory = "\My Documents\Big Slick\"
            ' The save dialog is pre-filled only for a non-default file, so the default INI path
            ' is never suggested as a save name.
            If FormMain.CurrentTournamentFile <> Default_INI_File Then Me.SaveFileDialog1.FileName = FormMain.CurrentTournamentFile
            If Me.SaveFileDialog1.ShowDialog = DialogResult.OK Then
                FormMain.CurrentTournamentFile = Me.SaveFileDialog1.FileName
                Me.TextBoxTmtFile.Text = System.IO.Path.GetFileName(FormMain.CurrentTournamentFile)
            End If
        Else
            Me.OpenFileDialog1.InitialDirectory = "\My Documents\Big Slick\"
            If Me.OpenFileDialog1.ShowDialog = DialogResult.OK Then
                FormMain.CurrentTournamentFile = Me.OpenFileDialog1.FileName
                Me.TextBoxTmtFile.Text = System.IO.Path.GetFileName(FormMain.CurrentTournamentFile)
            End If
        End If
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' Setting DialogResult closes the modal form, and the caller then reads
        ' CurrentTournamentFile.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
