''' <summary>
''' Edits five chip rows, each made of a value spinner, a quantity spinner and a picture, and shows
''' each row's value times quantity and a grand total. The numbers and picture paths live in
''' DataUnit. Spinner changes are written there as they happen and again on validation. Every Paint
''' reads them all back, rebuilds the pictures from the stored paths and recomputes the totals.
''' Picking a new picture loads it first and only then stores its path, so Paint can rebuild it.
''' Each menu item replaces this form with another one by showing the new form and closing this one.
''' </summary>
Public Class FormChips

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Shows the chosen form before closing this one. The shown form stays open by itself, so
        ' clearing the local variable does not close it. MenuItem3 and MenuItem4 follow the same
        ' steps for their forms.
        Dim onscreenform As New FormAction
        onscreenform.Show()
        onscreenform = Nothing
        Me.Close()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Dim onscreenform As New FormBlinds
        onscreenform.Show()
        onscreenform = Nothing
        Me.Close()
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Dim onscreenform As New FormPayout
        onscreenform.Show()
        onscreenform = Nothing
        Me.Close()
    End Sub

    Private Sub Chip1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChipValUpDown1.ValueChanged, ChipQUpDown1.ValueChanged
        ' Either spinner of a row changes that row's product. CalcTotals still recomputes all five
        ' rows and the grand total, not just this row.
        CalcTotals()
    End Sub

    Private Sub Chip2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChipValUpDown2.ValueChanged, ChipQUpDown2.ValueChanged
        CalcTotals()
    End Sub

    Private Sub Chip3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChipValUpDown3.ValueChanged, ChipQUpDown3.ValueChanged
        CalcTotals()
    End Sub

    Private Sub Chip4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChipValUpDown4.ValueChanged, ChipQUpDown4.ValueChanged
        CalcTotals()
    End Sub

    Private Sub Chip5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChipValUpDown5.ValueChanged, ChipQUpDown5.ValueChanged
        CalcTotals()
    End Sub

    Private Sub CalcTotals()
        TextChipTotal1.Text = ChipValUpDown1.Value * ChipQUpDown1.Value
        TextChipTotal2.Text = ChipValUpDown2.Value * ChipQUpDown2.Value
        TextChipTotal3.Text = ChipValUpDown3.Value * ChipQUpDown3.Value
        TextChipTotal4.Text = ChipValUpDown4.Value * ChipQUpDown4.Value
        TextChipTotal5.Text = ChipValUpDown5.Value * ChipQUpDown5.Value
        ' The products are computed again rather than read back from the text boxes. The Decimal
        ' sum is then converted to Integer, which rounds half to even and throws OverflowException
        ' past the Integer range. For example, 5 × 20 + 25 × 10 gives 350, while a sum of 2.5
        ' shows as 2.
        Dim total As Integer = ChipValUpDown1.Value * ChipQUpDown1.Value + ChipValUpDown2.Value * ChipQUpDown2.Value + ChipValUpDown3.Value * ChipQUpDown3.Value + ChipValUpDown4.Value * ChipQUpDown4.Value + ChipValUpDown5.Value * ChipQUpDown5.Value
        LabelGrandTotal.Text = "Grand Total = " & total.ToString
    End Sub

    ''' <summary>
    ''' From here on each spinner stores its own number as it changes, so a repaint keeps an edit
    ''' that has not been validated yet. The designer's numbers, set before this, are not stored.
    ''' </summary>
    Private Sub FormChips_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These lambdas are attached after the Handles-clause handlers, so on a change CalcTotals
        ' runs before the value is stored. Because CalcTotals reads the spinners rather than
        ' DataUnit, that order does no harm. Load runs once per form instance, so each lambda is
        ' attached once per form.
        AddHandler ChipValUpDown1.ValueChanged, Sub() DataUnit.Chip1Value = ChipValUpDown1.Value
        AddHandler ChipQUpDown1.ValueChanged, Sub() DataUnit.Chip1Amount = ChipQUpDown1.Value
        AddHandler ChipValUpDown2.ValueChanged, Sub() DataUnit.Chip2Value = ChipValUpDown2.Value
        AddHandler ChipQUpDown2.ValueChanged, Sub() DataUnit.Chip2Amount = ChipQUpDown2.Value
        AddHandler ChipValUpDown3.ValueChanged, Sub() DataUnit.Chip3Value = ChipValUpDown3.Value
        AddHandler ChipQUpDown3.ValueChanged, Sub() DataUnit.Chip3Amount = ChipQUpDown3.Value
        AddHandler ChipValUpDown4.ValueChanged, Sub() DataUnit.Chip4Value = ChipValUpDown4.Value
        AddHandler ChipQUpDown4.ValueChanged, Sub() DataUnit.Chip4Amount = ChipQUpDown4.Value
        AddHandler ChipValUpDown5.ValueChanged, Sub() DataUnit.Chip5Value = ChipValUpDown5.Value
        AddHandler ChipQUpDown5.ValueChanged, Sub() DataUnit.Chip5Amount = ChipQUpDown5.Value
    End Sub

    ''' <summary>
    ''' Any one spinner losing focus saves all ten numbers.
    ''' </summary>
    Private Sub ChipUpDown_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ChipValUpDown1.Validating, ChipValUpDown2.Validating, ChipValUpDown3.Validating, ChipValUpDown4.Validating, ChipValUpDown5.Validating, ChipQUpDown1.Validating, ChipQUpDown2.Validating, ChipQUpDown3.Validating, ChipQUpDown4.Validating, ChipQUpDown5.Validating
        ' Nothing sets e.Cancel, so validation never blocks the focus change. Values that are
        ' already stored are simply written again.
        DataUnit.Chip1Value = ChipValUpDown1.Value
        DataUnit.Chip1Amount = ChipQUpDown1.Value
        DataUnit.Chip2Value = ChipValUpDown2.Value
        DataUnit.Chip2Amount = ChipQUpDown2.Value
        DataUnit.Chip3Value = ChipValUpDown3.Value
        DataUnit.Chip3Amount = ChipQUpDown3.Value
        DataUnit.Chip4Value = ChipValUpDown4.Value
        DataUnit.Chip4Amount = ChipQUpDown4.Value
        DataUnit.Chip5Value = ChipValUpDown5.Value
        DataUnit.Chip5Amount = ChipQUpDown5.Value
    End Sub

    ''' <summary>
    ''' Runs on every repaint and reloads all spinners and pictures from DataUnit, where a shown
    ''' spinner's change is already stored (see FormChips_Load).
    ''' </summary>
    Private Sub FormChips_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        'read info from DataUnit
        ChipQUpDown1.Value = DataUnit.Chip1Amount : ChipQUpDown2.Value = DataUnit.Chip2Amount : ChipQUpDown3.Value = DataUnit.Chip3Amount : ChipQUpDown4.Value = DataUnit.Chip4Amount : ChipQUpDown5.Value = DataUnit.Chip5Amount
        ' Quantities are loaded before values. Each assigned number must lie within that spinner's
        ' Minimum to Maximum, or NumericUpDown throws. ValueChanged is raised only when the number
        ' differs, and it then reruns CalcTotals and stores the same number back.
        ChipValUpDown1.Value = DataUnit.Chip1Value : ChipValUpDown2.Value = DataUnit.Chip2Value : ChipValUpDown3.Value = DataUnit.Chip3Value : ChipValUpDown4.Value = DataUnit.Chip4Value : ChipValUpDown5.Value = DataUnit.Chip5Value
        ' Each path must name a readable image file, or New Bitmap throws. The pictures replaced
        ' are released, so repaints do not pile up bitmaps and file handles.
        Dim replaced() As Image = {PicChip1.Image, PicChip2.Image, PicChip3.Image, PicChip4.Image, PicChip5.Image}
        PicChip1.Image = New Bitmap(DataUnit.Chip1Pic) : PicChip2.Image = New Bitmap(DataUnit.Chip2Pic) : PicChip3.Image = New Bitmap(DataUnit.Chip3Pic) : PicChip4.Image = New Bitmap(DataUnit.Chip4Pic) : PicChip5.Image = New Bitmap(DataUnit.Chip5Pic)
        ' The old images are disposed only after all five new bitmaps are in place, so no
        ' PictureBox shows a disposed image mid-swap. If any New Bitmap above throws, none of the
        ' old images are disposed.
        For Each picture As Image In replaced : picture.Dispose() : Next
        ' On a paint where every spinner already matches DataUnit, no ValueChanged is raised.
        ' Without this call, the total boxes could stay unfilled on the first paint.
        CalcTotals()

    End Sub

    Private Sub ButtonChangeChip1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChangeChip1.Click
        ' The start folder is set again before each dialog. If the dialog is cancelled, neither
        ' the picture nor the stored path changes.
        OpenFileDialog1.InitialDirectory = "/My Documents/Big Slick/"
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' The path is stored only once its image has loaded; the next repaint builds the
            ' picture from DataUnit again.
            PicChip1.Image = New Bitmap(OpenFileDialog1.FileName)
            DataUnit.Chip1Pic = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub ButtonChangeChip2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChangeChip2.Click
        OpenFileDialog1.InitialDirectory = "/My Documents/Big Slick/"
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' Same steps as ButtonChangeChip1_Click, for the second chip. The buttons for chips 3
            ' to 5 repeat them for their own rows.
            PicChip2.Image = New Bitmap(OpenFileDialog1.FileName)
            DataUnit.Chip2Pic = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub ButtonChangeChip3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChangeChip3.Click
        OpenFileDialog1.InitialDirectory = "/My Documents/Big Slick/"
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            PicChip3.Image = New Bitmap(OpenFileDialog1.FileName)
            DataUnit.Chip3Pic = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub ButtonChangeChip4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChangeChip4.Click
        OpenFileDialog1.InitialDirectory = "/My Documents/Big Slick/"
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            PicChip4.Image = New Bitmap(OpenFileDialog1.FileName)
            DataUnit.Chip4Pic = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub ButtonChangeChip5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChangeChip5.Click
        OpenFileDialog1.InitialDirectory = "/My Documents/Big Slick/"
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            PicChip5.Image = New Bitmap(OpenFileDialog1.FileName)
            DataUnit.Chip5Pic = OpenFileDialog1.FileName
        End If
    End Sub

End Class
