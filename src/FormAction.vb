' Displays a tournament clock, the current blind level and the chip values, all taken from state
' held on FormMain and DataUnit rather than on this form. This form's own Timer1 copies
' FormMain.timertext into the clock label on each tick, and updates the level label only when
' DataUnit.CurrentLevel has changed. The start, stop and reset buttons act on FormMain's Timer1,
' startTime and TimePeriod. Any change to CurrentLevelText raises its TextChanged handler, which
' reloads the blind labels, so each level change updates them through that label. The menu items
' open the blinds, chips or payout form and then close this one.
Partial Public Class FormAction

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Holds the level last written to the level label. The tick compares against it so the label,
    ''' and the blind lookup it triggers, are refreshed only when the level has moved.
    ''' </summary>
    Dim BlindLevelAtOpenTime As Integer

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Label1.Text = FormMain.timertext

        If BlindLevelAtOpenTime <> DataUnit.CurrentLevel Then
            CurrentLevelText.Text = "Blind Level: " & DataUnit.CurrentLevel.ToString()
            BlindLevelAtOpenTime = DataUnit.CurrentLevel
        End If

    End Sub

    Private Sub ButtonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStart.Click

        ' The clock starts only if it is stopped and not at "0:00". startTime marks the moment
        ' from which elapsed time is later measured.
        If FormMain.Timer1.Enabled = False And Label1.Text <> "0:00" Then

            FormMain.startTime = Date.Now
            FormMain.Timer1.Enabled = True
        End If
    End Sub

    Private Sub ButtonStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop.Click

        If FormMain.Timer1.Enabled = True Then

            FormMain.Timer1.Enabled = False
            ' startTime.Subtract(Date.Now) is negative elapsed time, so adding it shrinks the
            ' remaining period. For example, 15:00 left after 90 seconds of running becomes 13:30.
            FormMain.TimePeriod = FormMain.TimePeriod + FormMain.startTime.Subtract(Date.Now)

            ' Single-digit seconds are padded, so 13 minutes 5 seconds shows "13:05" rather than
            ' "13:5". Fix drops the fractional part of TotalMinutes.
            If FormMain.TimePeriod.Seconds.ToString.Length = 1 Then
                Label1.Text = Fix(FormMain.TimePeriod.TotalMinutes).ToString & ":0" & FormMain.TimePeriod.Seconds.ToString
            Else
                Label1.Text = Fix(FormMain.TimePeriod.TotalMinutes).ToString & ":" & FormMain.TimePeriod.Seconds.ToString
            End If
        End If
    End Sub

    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click

        FormMain.Timer1.Enabled = False

        ' Reset stops the clock and refills it to the full BlindTime. A BlindTime of 20 gives a
        ' period of 20 minutes and the text "20:00".
        FormMain.TimePeriod = TimeSpan.FromMinutes(DataUnit.BlindTime)

        FormMain.timertext = DataUnit.BlindTime.ToString & ":00"

        Label1.Text = FormMain.timertext
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        ' Opens the blinds form and closes this view. The chips and payout items below follow the
        ' same pattern.
        Dim FormB As System.Windows.Forms.Form = New FormBlinds()
        FormB.Show()
        FormB = Nothing
        Me.Close()
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Dim FormC As System.Windows.Forms.Form = New FormChips()
        FormC.Show()
        FormC = Nothing
        Me.Close()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Dim FormP As System.Windows.Forms.Form = New FormPayout()
        FormP.Show()
        FormP = Nothing
        Me.Close()
    End Sub


    Private Sub FormAction_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Stops this form's polling timer before disposing it, so no further tick runs while the
        ' form closes.
        Timer1.Enabled = False
        Timer1.Dispose()
    End Sub

    Private Sub FormAction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seeds the last-seen level so that the first tick has nothing to refresh.
        BlindLevelAtOpenTime = DataUnit.CurrentLevel
    End Sub

    Private Sub ButtonBlindUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBlindUp.Click

        DataUnit.CurrentLevel += 1

        ' The level is clamped to the range 1 to 20, and the same lower bound is enforced below,
        ' so the blind lookup always gets an index of zero or more.
        If DataUnit.CurrentLevel > 20 Then
            DataUnit.CurrentLevel = 20
        End If

        CurrentLevelText.Text = "Blind Level: " & DataUnit.CurrentLevel.ToString()

    End Sub

    Private Sub ButtonBlindDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBlindDown.Click
        DataUnit.CurrentLevel -= 1

        If DataUnit.CurrentLevel < 1 Then
            DataUnit.CurrentLevel = 1
        End If

        CurrentLevelText.Text = "Blind Level: " & DataUnit.CurrentLevel.ToString()
    End Sub

    Private Sub CurrentLevelText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrentLevelText.TextChanged
        ' Levels are one-based and the blind lists zero-based, so level 3 reads index 2.
        LabelSmallBlind.Text = DataUnit.BlindsSmall(DataUnit.CurrentLevel - 1)
        LabelLargeBlind.Text = DataUnit.BlindsBig(DataUnit.CurrentLevel - 1)
    End Sub

    Private Sub FormAction_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Each repaint re-syncs the clock text, the level label and the chip pictures and values
        ' from the shared state.
        Label1.Text = FormMain.timertext
        CurrentLevelText.Text = "Blind Level: " & DataUnit.CurrentLevel.ToString()
        ' The pictures replaced are released, so repaints do not pile up bitmaps and file handles.
        Dim replaced() As Image = {ChipPiece1.BackgroundImage, ChipPiece2.BackgroundImage, ChipPiece3.BackgroundImage, ChipPiece4.BackgroundImage, ChipPiece5.BackgroundImage}
        ChipPiece1.BackgroundImage = New Bitmap(DataUnit.Chip1Pic)
        ChipPiece2.BackgroundImage = New Bitmap(DataUnit.Chip2Pic)
        ChipPiece3.BackgroundImage = New Bitmap(DataUnit.Chip3Pic)
        ChipPiece4.BackgroundImage = New Bitmap(DataUnit.Chip4Pic)
        ChipPiece5.BackgroundImage = New Bitmap(DataUnit.Chip5Pic)
        For Each picture As Image In replaced : picture.Dispose() : Next
        ChipPiece1.Text = " " & DataUnit.Chip1Value
        ChipPiece2.Text = " " & DataUnit.Chip2Value
        ChipPiece3.Text = " " & DataUnit.Chip3Value
        ChipPiece4.Text = " " & DataUnit.Chip4Value
        ChipPiece5.Text = " " & DataUnit.Chip5Value
    End Sub
End Class
