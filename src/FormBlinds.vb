''' <summary>
''' Edits the tournament blind schedule and its sound settings, which live in shared variables
''' defined outside this form: BlindTime, WarningSound, BlindSound and the 20-entry BlindsSmall and
''' BlindsBig arrays. Each repaint copies those shared values into the controls, and the Validating
''' handlers copy the controls back when focus leaves them, so the shared values change only when an
''' edit is committed. Changing the level length also stops FormMain's timer and resets its period
''' and display text. Menu items swap this form for another settings form, and a scroll bar slides
''' the panel holding the 40 blind controls.
''' </summary>
Public Class FormBlinds

    ''' <summary>
    ''' Opens the action settings form and closes this one; clearing the local variable only drops
    ''' this reference and does not close the newly shown form.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Dim Form As New FormAction
        Form.Show()
        Form = Nothing
        Close()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Dim Form As New FormChips
        Form.Show()
        Form = Nothing
        Close()
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Dim Form As New FormPayout
        Form.Show()
        Form = Nothing
        Close()
    End Sub

    Private Sub ButtonWarningSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWarningSound.Click
        ' The dialog starts in this folder; cancelling leaves WarningSound and the text box
        ' unchanged.
        OpenFileDialog1.InitialDirectory = "\My Documents\Big Slick\"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The chosen full path goes into the shared value first, then the text box shows it.
            WarningSound = OpenFileDialog1.FileName
            Me.TextBoxWarningSound.Text = WarningSound
        End If
    End Sub

    Private Sub ButtonBlindSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBlindSound.Click
        ' Works the same way as the warning-sound picker, but stores the path in BlindSound.
        OpenFileDialog1.InitialDirectory = "\My Documents\Big Slick\"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            BlindSound = OpenFileDialog1.FileName
            Me.TextBoxBlindSound.Text = BlindSound
        End If
    End Sub

    Private Sub VScrollBarBlinds_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBarBlinds.ValueChanged
        ' The panel moves up two pixels per scroll unit, so a value of 50 sets Top to -100 and
        ' hides the first 100 pixels of blind rows above the visible area.
        Me.PanelBlindsScroll.Top = -2 * Me.VScrollBarBlinds.Value
    End Sub

    Private Sub FormBlinds_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' This runs on every repaint, so the controls always show the shared values; an edit that
        ' has not yet been validated is replaced by the stored value if the form repaints first.
        UpDownBlindTime.Value = BlindTime
        TextBoxWarningSound.Text = WarningSound
        TextBoxBlindSound.Text = BlindSound
        ' Control number N shows array index N-1, so UDSmallBlind1 shows BlindsSmall(0) and
        ' UDSmallBlind20 shows BlindsSmall(19).
        UDSmallBlind1.Value = BlindsSmall(0)
        UDSmallBlind2.Value = BlindsSmall(1)
        UDSmallBlind3.Value = BlindsSmall(2)
        UDSmallBlind4.Value = BlindsSmall(3)
        UDSmallBlind5.Value = BlindsSmall(4)
        UDSmallBlind6.Value = BlindsSmall(5)
        UDSmallBlind7.Value = BlindsSmall(6)
        UDSmallBlind8.Value = BlindsSmall(7)
        UDSmallBlind9.Value = BlindsSmall(8)
        UDSmallBlind10.Value = BlindsSmall(9)
        UDSmallBlind11.Value = BlindsSmall(10)
        UDSmallBlind12.Value = BlindsSmall(11)
        UDSmallBlind13.Value = BlindsSmall(12)
        UDSmallBlind14.Value = BlindsSmall(13)
        UDSmallBlind15.Value = BlindsSmall(14)
        UDSmallBlind16.Value = BlindsSmall(15)
        UDSmallBlind17.Value = BlindsSmall(16)
        UDSmallBlind18.Value = BlindsSmall(17)
        UDSmallBlind19.Value = BlindsSmall(18)
        UDSmallBlind20.Value = BlindsSmall(19)

        UDBigBlind1.Value = BlindsBig(0)
        UDBigBlind2.Value = BlindsBig(1)
        UDBigBlind3.Value = BlindsBig(2)
        UDBigBlind4.Value = BlindsBig(3)
        UDBigBlind5.Value = BlindsBig(4)
        UDBigBlind6.Value = BlindsBig(5)
        UDBigBlind7.Value = BlindsBig(6)
        UDBigBlind8.Value = BlindsBig(7)
        UDBigBlind9.Value = BlindsBig(8)
        UDBigBlind10.Value = BlindsBig(9)
        UDBigBlind11.Value = BlindsBig(10)
        UDBigBlind12.Value = BlindsBig(11)
        UDBigBlind13.Value = BlindsBig(12)
        UDBigBlind14.Value = BlindsBig(13)
        UDBigBlind15.Value = BlindsBig(14)
        UDBigBlind16.Value = BlindsBig(15)
        UDBigBlind17.Value = BlindsBig(16)
        UDBigBlind18.Value = BlindsBig(17)
        UDBigBlind19.Value = BlindsBig(18)
        UDBigBlind20.Value = BlindsBig(19)
    End Sub

    Private Sub UpDownBlindTime_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles UpDownBlindTime.Validating
        ' Stores the level length in minutes, e.g. 15, then stops FormMain's timer so the running
        ' countdown does not continue with the old period.
        BlindTime = UpDownBlindTime.Value
        FormMain.Timer1.Enabled = False
        ' With BlindTime 15, the period becomes a 15-minute TimeSpan and the timer text becomes
        ' "15:00", whole minutes with zero seconds.
        FormMain.TimePeriod = TimeSpan.FromMinutes(BlindTime)
        FormMain.timertext = BlindTime.ToString + ":00"
    End Sub

    ''' <summary>
    ''' One handler serves all 40 blind controls; leaving any one of them rewrites every slot in
    ''' both arrays from its control, so all pending edits are saved together.
    ''' </summary>
    Private Sub UDBlind_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles UDBigBlind9.Validating, UDBigBlind8.Validating, UDBigBlind7.Validating, UDBigBlind6.Validating, UDBigBlind5.Validating, UDBigBlind4.Validating, UDBigBlind3.Validating, UDBigBlind2.Validating, UDBigBlind19.Validating, UDBigBlind18.Validating, UDBigBlind17.Validating, UDBigBlind16.Validating, UDBigBlind15.Validating, UDBigBlind14.Validating, UDBigBlind13.Validating, UDBigBlind12.Validating, UDBigBlind11.Validating, UDBigBlind10.Validating, UDBigBlind1.Validating, UDSmallBlind9.Validating, UDSmallBlind8.Validating, UDSmallBlind7.Validating, UDSmallBlind6.Validating, UDSmallBlind5.Validating, UDSmallBlind4.Validating, UDSmallBlind3.Validating, UDSmallBlind20.Validating, UDSmallBlind2.Validating, UDSmallBlind19.Validating, UDSmallBlind18.Validating, UDSmallBlind17.Validating, UDSmallBlind16.Validating, UDSmallBlind15.Validating, UDSmallBlind14.Validating, UDSmallBlind13.Validating, UDSmallBlind12.Validating, UDSmallBlind11.Validating, UDSmallBlind10.Validating, UDSmallBlind1.Validating, UDBigBlind20.Validating
        BlindsSmall(0) = UDSmallBlind1.Value
        BlindsSmall(1) = UDSmallBlind2.Value
        BlindsSmall(2) = UDSmallBlind3.Value
        BlindsSmall(3) = UDSmallBlind4.Value
        BlindsSmall(4) = UDSmallBlind5.Value
        BlindsSmall(5) = UDSmallBlind6.Value
        BlindsSmall(6) = UDSmallBlind7.Value
        BlindsSmall(7) = UDSmallBlind8.Value
        BlindsSmall(8) = UDSmallBlind9.Value
        BlindsSmall(9) = UDSmallBlind10.Value
        BlindsSmall(10) = UDSmallBlind11.Value
        BlindsSmall(11) = UDSmallBlind12.Value
        BlindsSmall(12) = UDSmallBlind13.Value
        BlindsSmall(13) = UDSmallBlind14.Value
        BlindsSmall(14) = UDSmallBlind15.Value
        BlindsSmall(15) = UDSmallBlind16.Value
        BlindsSmall(16) = UDSmallBlind17.Value
        BlindsSmall(17) = UDSmallBlind18.Value
        BlindsSmall(18) = UDSmallBlind19.Value
        BlindsSmall(19) = UDSmallBlind20.Value
        ' Big blinds use the same N to index N-1 mapping as the small blinds.
        BlindsBig(0) = UDBigBlind1.Value
        BlindsBig(1) = UDBigBlind2.Value
        BlindsBig(2) = UDBigBlind3.Value
        BlindsBig(3) = UDBigBlind4.Value
        BlindsBig(4) = UDBigBlind5.Value
        BlindsBig(5) = UDBigBlind6.Value
        BlindsBig(6) = UDBigBlind7.Value
        BlindsBig(7) = UDBigBlind8.Value
        BlindsBig(8) = UDBigBlind9.Value
        BlindsBig(9) = UDBigBlind10.Value
        BlindsBig(10) = UDBigBlind11.Value
        BlindsBig(11) = UDBigBlind12.Value
        BlindsBig(12) = UDBigBlind13.Value
        BlindsBig(13) = UDBigBlind14.Value
        BlindsBig(14) = UDBigBlind15.Value
        BlindsBig(15) = UDBigBlind16.Value
        BlindsBig(16) = UDBigBlind17.Value
        BlindsBig(17) = UDBigBlind18.Value
        BlindsBig(18) = UDBigBlind19.Value
        BlindsBig(19) = UDBigBlind20.Value
    End Sub

    Private Sub FormBlinds_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The scroll range scales with the screen height ratio; with a ratio of 1 the maximum is
        ' 220, which the scroll handler turns into a panel offset of -440 pixels, and a ratio of 2
        ' doubles both.
        VScrollBarBlinds.Maximum = CType(220 * Screen_Height_Ratio, Integer)

    End Sub
End Class
