''' <summary>
''' Lets the user set a prize pool and ten per-place percentages, and shows each place's dollar
''' share and the combined payout. The values live in shared DataUnit fields: the Paint handler
''' copies them into the controls, and the change handlers copy each edit back and recompute the
''' labels through calculatePayouts. Because every edit is stored at once, a repaint reloads the
''' same values rather than undoing the edit. The three menu handlers each open another form and
''' close this one.
''' </summary>
Public Class FormPayout

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Clearing the local variable drops only this reference; the new form stays open after
        ' this form closes.
        Dim form As Form = New FormAction
        form.Show()
        form = Nothing
        Me.Close()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Dim form As Form = New FormBlinds
        form.Show()
        form = Nothing
        Me.Close()
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Dim form As Form = New FormChips
        form.Show()
        form = Nothing
        Me.Close()
    End Sub

    Private Sub calculatePayouts()
        ' Adds the ten percentages, divides by 100 and scales by the pool. For example, with a
        ' pool of 1000 and shares of 50, 30 and 20, the sum is 100, so the total is 1.00 × 1000 =
        ' 1000.
        Dim total As Double = ((PrizePercentUpDown10.Value + PrizePercentUpDown9.Value + PrizePercentUpDown8.Value + PrizePercentUpDown7.Value + PrizePercentUpDown6.Value + PrizePercentUpDown5.Value + PrizePercentUpDown4.Value + PrizePercentUpDown3.Value + PrizePercentUpDown2.Value + PrizePercentUpDown1.Value) / 100) * Me.PrizePoolScroll.Value
        Me.LabelTotalPayout.Text = "$" & Math.Round(total, 0).ToString
        ' The three tests are mutually exclusive, so exactly one colour applies. Green needs the
        ' unrounded total to equal the pool exactly, meaning the percentages sum to 100; shares of
        ' 50, 30 and 25 give 1050 and turn the label red.
        If total = Me.PrizePoolScroll.Value Then Me.LabelTotalPayout.BackColor = Color.LightGreen
        If total > Me.PrizePoolScroll.Value Then Me.LabelTotalPayout.BackColor = Color.Red
        If total < Me.PrizePoolScroll.Value Then Me.LabelTotalPayout.BackColor = Color.White
        Me.LabelPrizePool.Text = "$" & Me.PrizePoolScroll.Value.ToString
        ' Each place label shows only the dollar part, so it reads after its percentage box.
        ' Math.Round rounds halves to even here: 50% of a pool of 5 is 2.5, which shows "$2".
        Me.LabelPrize10.Text = "% = $" & Math.Round(((Me.PrizePercentUpDown10.Value / 100) * Me.PrizePoolScroll.Value), 0).ToString
        Me.LabelPrize9.Text = "% = $" & Math.Round(((Me.PrizePercentUpDown9.Value / 100) * Me.PrizePoolScroll.Value), 0).ToString
        Me.LabelPrize8.Text = "% = $" & Math.Round(((Me.PrizePercentUpDown8.Value / 100) * Me.PrizePoolScroll.Value), 0).ToString
        Me.LabelPrize7.Text = "% = $" & Math.Round(((Me.PrizePercentUpDown7.Value / 100) * Me.PrizePoolScroll.Value), 0).ToString
        Me.LabelPrize6.Text = "% = $" & Math.Round(((Me.PrizePercentUpDown6.Value / 100) * Me.PrizePoolScroll.Value), 0).ToString
        Me.LabelPrize5.Text = "% = $" & Math.Round(((Me.PrizePercentUpDown5.Value / 100) * Me.PrizePoolScroll.Value), 0).ToString
        Me.LabelPrize4.Text = "% = $" & Math.Round(((Me.PrizePercentUpDown4.Value / 100) * Me.PrizePoolScroll.Value), 0).ToString
        Me.LabelPrize3.Text = "% = $" & Math.Round(((Me.PrizePercentUpDown3.Value / 100) * Me.PrizePoolScroll.Value), 0).ToString
        Me.LabelPrize2.Text = "% = $" & Math.Round(((Me.PrizePercentUpDown2.Value / 100) * Me.PrizePoolScroll.Value), 0).ToString
        Me.LabelPrize1.Text = "% = $" & Math.Round(((Me.PrizePercentUpDown1.Value / 100) * Me.PrizePoolScroll.Value), 0).ToString
    End Sub

    Private Sub FormPayout_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' This runs on every repaint and overwrites the controls from DataUnit. A stored value
        ' outside a control's Minimum or Maximum makes the assignment throw. Each assignment that
        ' changes a value raises ValueChanged, which recalculates the labels and writes the same
        ' value back to DataUnit.
        Me.PrizePoolScroll.Value = DataUnit.PrizePool
        Me.PrizePercentUpDown1.Value = DataUnit.Prize(0)
        Me.PrizePercentUpDown2.Value = DataUnit.Prize(1)
        Me.PrizePercentUpDown3.Value = DataUnit.Prize(2)
        Me.PrizePercentUpDown4.Value = DataUnit.Prize(3)
        Me.PrizePercentUpDown5.Value = DataUnit.Prize(4)
        Me.PrizePercentUpDown6.Value = DataUnit.Prize(5)
        Me.PrizePercentUpDown7.Value = DataUnit.Prize(6)
        Me.PrizePercentUpDown8.Value = DataUnit.Prize(7)
        Me.PrizePercentUpDown9.Value = DataUnit.Prize(8)
        Me.PrizePercentUpDown10.Value = DataUnit.Prize(9)
    End Sub

    ''' <summary>
    ''' Place N is kept at DataUnit.Prize(N - 1), stored on every change so a repaint shows it.
    ''' </summary>
    Private Sub PrizePercentUpDown10_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrizePercentUpDown10.Validating, PrizePercentUpDown10.ValueChanged
        DataUnit.Prize(9) = Me.PrizePercentUpDown10.Value
    End Sub

    ''' <summary>
    ''' The handler listens to both Validating and ValueChanged, so the stored value follows every
    ''' step of the box, not just leaving it.
    ''' </summary>
    Private Sub PrizePercentUpDown9_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrizePercentUpDown9.Validating, PrizePercentUpDown9.ValueChanged
        DataUnit.Prize(8) = Me.PrizePercentUpDown9.Value
    End Sub

    Private Sub PrizePercentUpDown8_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrizePercentUpDown8.Validating, PrizePercentUpDown8.ValueChanged
        DataUnit.Prize(7) = Me.PrizePercentUpDown8.Value
    End Sub

    Private Sub PrizePercentUpDown7_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrizePercentUpDown7.Validating, PrizePercentUpDown7.ValueChanged
        DataUnit.Prize(6) = Me.PrizePercentUpDown7.Value
    End Sub

    Private Sub PrizePercentUpDown6_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrizePercentUpDown6.Validating, PrizePercentUpDown6.ValueChanged
        DataUnit.Prize(5) = Me.PrizePercentUpDown6.Value
    End Sub

    Private Sub PrizePercentUpDown5_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrizePercentUpDown5.Validating, PrizePercentUpDown5.ValueChanged
        DataUnit.Prize(4) = Me.PrizePercentUpDown5.Value
    End Sub

    Private Sub PrizePercentUpDown4_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrizePercentUpDown4.Validating, PrizePercentUpDown4.ValueChanged
        DataUnit.Prize(3) = Me.PrizePercentUpDown4.Value
    End Sub

    Private Sub PrizePercentUpDown3_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrizePercentUpDown3.Validating, PrizePercentUpDown3.ValueChanged
        DataUnit.Prize(2) = Me.PrizePercentUpDown3.Value
    End Sub

    Private Sub PrizePercentUpDown2_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrizePercentUpDown2.Validating, PrizePercentUpDown2.ValueChanged
        DataUnit.Prize(1) = Me.PrizePercentUpDown2.Value
    End Sub

    Private Sub PrizePercentUpDown1_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrizePercentUpDown1.Validating, PrizePercentUpDown1.ValueChanged
        DataUnit.Prize(0) = Me.PrizePercentUpDown1.Value
    End Sub

    ''' <summary>
    ''' Validating fires only when focus leaves the scroll bar. Prizes_ValueChanged below already
    ''' stores the pool on each change, so this repeats that store.
    ''' </summary>
    Private Sub PrizePoolScroll_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PrizePoolScroll.Validating
        DataUnit.PrizePool = Me.PrizePoolScroll.Value
    End Sub

    Private Sub Prizes_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrizePoolScroll.ValueChanged, PrizePercentUpDown10.ValueChanged, PrizePercentUpDown9.ValueChanged, PrizePercentUpDown8.ValueChanged, PrizePercentUpDown7.ValueChanged, PrizePercentUpDown6.ValueChanged, PrizePercentUpDown5.ValueChanged, PrizePercentUpDown4.ValueChanged, PrizePercentUpDown3.ValueChanged, PrizePercentUpDown2.ValueChanged, PrizePercentUpDown1.ValueChanged
        ' calculatePayouts reads the controls rather than DataUnit, so recalculating before the
        ' pool is stored still shows the current values.
        calculatePayouts()
        ' The pool is stored on every change, as each percentage is by its own handler above.
        DataUnit.PrizePool = Me.PrizePoolScroll.Value
    End Sub
End Class
