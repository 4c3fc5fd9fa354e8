Imports System.ComponentModel

''' <summary>
''' J7 blinds, J8 chips and J9 payout screens.
''' </summary>
Public Class ScreenTests

    <Fact>
    Sub BlindsScreenStoresTheLevelsAndResetsTheClock()
        ' The blind up-downs are named UDSmallBlind and UDBigBlind plus n, for n from 1 to 20.
        ' Find searches nested controls, so it reaches them inside the scroll panel.
        Dim blinds As New FormBlinds
        For n = 1 To 20
            Find(Of NumericUpDown)(blinds, "UDSmallBlind" & n).Value = 10 * n
            Find(Of NumericUpDown)(blinds, "UDBigBlind" & n).Value = 20 * n
        Next
        ' One Validating handler stores all 20 rows: row n goes to index n - 1 of BlindsSmall and
        ' BlindsBig.
        Fire(blinds, "UDBlind_Validating", New CancelEventArgs())
        For i = 0 To 19
            Assert.Equal({10 * (i + 1), 20 * (i + 1)}, {BlindsSmall(i), BlindsBig(i)})
        Next

        ' Paint copies the other way: index 4 fills row 5, index 19 fills row 20, and BlindTime
        ' fills UpDownBlindTime.
        BlindsSmall(4) = 55 : BlindsBig(19) = 99
        BlindTime = 30
        Fire(blinds, "FormBlinds_Paint")
        Assert.Equal({55D, 99D, 30D}, {Find(Of NumericUpDown)(blinds, "UDSmallBlind5").Value, Find(Of NumericUpDown)(blinds, "UDBigBlind20").Value, blinds.UpDownBlindTime.Value})

        ' The timer is switched on first, so the checks below show that changing the blind time
        ' stops the clock.
        Main.Timer1.Enabled = True
        blinds.UpDownBlindTime.Value = 7
        ' Validating the time stores 7 in BlindTime, stops Timer1, sets TimePeriod to 7 minutes
        ' and sets the clock text to "7:00".
        Fire(blinds, "UpDownBlindTime_Validating", New CancelEventArgs())
        Assert.Equal(7, BlindTime)
        Assert.False(Main.Timer1.Enabled)
        Assert.Equal(TimeSpan.FromMinutes(7), Main.TimePeriod)
        Assert.Equal("7:00", Main.timertext)

        ' Load scales the scroll bar by Screen_Height_Ratio, so the ratios are read first. The
        ' maximum is 220 scaled and rounded by CInt.
        ResourceModule.GetScreenRatios()
        Fire(blinds, "FormBlinds_Load")
        Assert.Equal(CInt(220 * Screen_Height_Ratio), blinds.VScrollBarBlinds.Maximum)
        ' A scroll value of 10 puts the panel's Top at -20.
        blinds.VScrollBarBlinds.Value = 10
        Assert.Equal(-20, blinds.PanelBlindsScroll.Top)

        ShowsAfterViewMenu(Of FormChips)(blinds, "MenuItem3_Click")
    End Sub

    <Fact>
    Sub ChipsScreenTotalsEachRowAndStoresTheValues()
        ' The chips screen loads the row pictures when it paints, so they must point at a real
        ' file.
        ShippedChipPictures()
        Dim chips As New FormChips
        ' Each row total is value times quantity and updates as the up-downs change: 1*10, 2*20,
        ' 3*30, 4*40 and 5*50 sum to 550.
        For n = 1 To 5
            Find(Of NumericUpDown)(chips, "ChipValUpDown" & n).Value = n
            Find(Of NumericUpDown)(chips, "ChipQUpDown" & n).Value = 10 * n
        Next
        Assert.Equal({"10", "40", "90", "160", "250"}, Enumerable.Range(1, 5).Select(Function(n) Find(Of TextBox)(chips, "TextChipTotal" & n).Text))
        Assert.Equal("Grand Total = 550", chips.LabelGrandTotal.Text)

        ' Validating stores all five rows into the shared ChipnValue and ChipnAmount fields.
        Fire(chips, "ChipUpDown_Validating", New CancelEventArgs())
        Assert.Equal({1, 10, 2, 20, 3, 30, 4, 40, 5, 50}, {Chip1Value, Chip1Amount, Chip2Value, Chip2Amount, Chip3Value, Chip3Amount, Chip4Value, Chip4Amount, Chip5Value, Chip5Amount})

        ' Paint loads the stored amount 7 into row 3. The grand total drops by 90 and gains 3 * 7
        ' = 21: 550 - 90 + 21 = 481.
        Chip3Amount = 7
        Dim designed = chips.PicChip5.Image
        Fire(chips, "FormChips_Paint")
        Assert.Equal(7D, chips.ChipQUpDown3.Value)
        Assert.Equal("Grand Total = 481", chips.LabelGrandTotal.Text)
        ' The designed chip picture is replaced and disposed, which is why its Width throws.
        Assert.NotSame(designed, chips.PicChip5.Image)
        Assert.Throws(Of ArgumentException)(Function() designed.Width)
        ' Once the form is shown, a repaint keeps the edited quantity 9 instead of reloading the
        ' stored 20.
        chips.Show()
        chips.ChipQUpDown2.Value = 9
        Fire(chips, "FormChips_Paint")
        Assert.Equal(9D, chips.ChipQUpDown2.Value)

        ShowsAfterViewMenu(Of FormPayout)(chips, "MenuItem4_Click")
    End Sub

    <Fact>
    Sub ChangeChipShowsAPicturePickedInTheDialogsOwnFolder()
        ShippedChipPictures()
        ' A real 30x20 JPEG and a text file named .jpg go into the folder that the chip dialog
        ' opens in.
        Using picture As New Bitmap(30, 20)
            picture.Save("/My Documents/Big Slick/chipX.jpg", Imaging.ImageFormat.Jpeg)
        End Using
        File.WriteAllText("/My Documents/Big Slick/notes.jpg", "not a picture")
        Using chips As New FormChips
            chips.Show()
            ' pick clicks Change Chip 1. In the file dialog that opens, it types the name into the
            ' editable combo box and presses Open.
            Dim pick = Sub(name As String) Answering(AddressOf chips.ButtonChangeChip1.PerformClick,
                      Sub(dialog)
                          ' Mono's dialog draws the folder's thumbnails from a thread of its own: let them in first.
                          Dim looked = Date.Now.AddSeconds(1)
                          Do : Application.DoEvents() : Threading.Thread.Sleep(20) : Loop Until Date.Now > looked
                          dialog.Controls.OfType(Of ComboBox)().Single(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = name
                          Press(dialog, "Open")
                      End Sub)
            pick("chipX.jpg")
            ' The chosen path is stored in Chip1Pic and the picture box shows the 30x20 image. A
            ' repaint keeps that image.
            Assert.Equal("/My Documents/Big Slick/chipX.jpg", Chip1Pic)
            Assert.Equal(New Size(30, 20), chips.PicChip1.Image.Size)
            Fire(chips, "FormChips_Paint")
            Assert.Equal(New Size(30, 20), chips.PicChip1.Image.Size)

            ' A file that is not an image makes the click throw. Chip1Pic keeps the earlier
            ' picture, and a paint afterwards still succeeds.
            Assert.ThrowsAny(Of Exception)(Sub() pick("notes.jpg"))
            Assert.Equal("/My Documents/Big Slick/chipX.jpg", Chip1Pic)
            Fire(chips, "FormChips_Paint")
        End Using
    End Sub

    <Fact>
    Sub PayoutScreenSharesThePoolAndColoursTheTotal()
        Dim payout As New FormPayout
        ' places(k) is the percentage up-down for place k + 1.
        Dim places = Enumerable.Range(1, 10).Select(Function(n) Find(Of NumericUpDown)(payout, "PrizePercentUpDown" & n)).ToArray()
        ' A pool of 1000 at 50, 30 and 20 percent gives $500, $300 and $200. The total of $1000
        ' equals the pool, so it shows light green. PrizePool follows the scroll bar.
        payout.PrizePoolScroll.Value = 1000
        places(0).Value = 50 : places(1).Value = 30 : places(2).Value = 20
        Assert.Equal({"$1000", "$1000", "% = $500", "% = $300", "% = $200", "% = $0"},
                     {payout.LabelPrizePool.Text, payout.LabelTotalPayout.Text, payout.LabelPrize1.Text, payout.LabelPrize2.Text, payout.LabelPrize3.Text, payout.LabelPrize10.Text})
        Assert.Equal(Color.LightGreen, payout.LabelTotalPayout.BackColor)
        Assert.Equal(1000, PrizePool)
        ' Another 5 percent makes 105 percent, or $1050, which is over the pool and shows red.
        places(9).Value = 5
        Assert.Equal("$1050", payout.LabelTotalPayout.Text)
        Assert.Equal(Color.Red, payout.LabelTotalPayout.BackColor)
        ' Dropping first place to 40 makes 95 percent, or $950, which is under the pool and shows
        ' white.
        places(0).Value = 40
        Assert.Equal(Color.White, payout.LabelTotalPayout.BackColor)

        ' Each place has its own Validating handler, which stores its value in Prize at index n -
        ' 1.
        For n = 1 To 10
            places(n - 1).Value = n
            Fire(payout, "PrizePercentUpDown" & n & "_Validating", New CancelEventArgs())
        Next
        Assert.Equal(Enumerable.Range(1, 10), Prize)

        places(3).Value = 9
        ' Paint shows the stored Prize(6) as 70 in place 7 and the pool of 250 on the scroll bar,
        ' yet it leaves place 4 at the edited 9.
        Prize(6) = 70 : PrizePool = 250 : CurrentLevel = 1
        Fire(payout, "FormPayout_Paint")
        Assert.Equal({70D, 9D, 250}, {places(6).Value, places(3).Value, payout.PrizePoolScroll.Value})

        ShowsAfterViewMenu(Of FormAction)(payout, "MenuItem2_Click")
    End Sub

End Class
