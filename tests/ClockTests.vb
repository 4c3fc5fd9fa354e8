Imports System.Threading

''' <summary>
''' J5 action screen and J6 level clock: FormAction and FormMain's Timer1.
''' </summary>
Public Class ClockTests

    <Fact>
    Sub ActionScreenStartsStopsAndResetsTheClock()
        ' A BlindTime of 20 is what the reset below must restore, which gives "20:00".
        BlindTime = 20 : CurrentLevel = 1
        Main.Timer1.Enabled = False
        Main.TimePeriod = TimeSpan.FromMinutes(20)
        Dim action As New FormAction

        ' Start switches on the shared FormMain's Timer1 and stamps startTime with the current
        ' time; the check allows one second of slack.
        Fire(action, "ButtonStart_Click")
        Assert.True(Main.Timer1.Enabled)
        Assert.InRange(Main.startTime, Date.Now.AddSeconds(-1), Date.Now)

        ' Moving startTime back 149.5 s leaves 1200 - 149.5 = 1050.5 s of the 20 minutes. Stop
        ' shows whole seconds, 17 min 30 s, so the label reads "17:30".
        Main.startTime = Date.Now.AddSeconds(-149.5)
        Fire(action, "ButtonStop_Click")
        Assert.False(Main.Timer1.Enabled)
        Assert.Equal("17:30", action.Label1.Text)

        ' Reset sets TimePeriod back to BlindTime minutes and writes the same "20:00" to
        ' FormMain.timertext and to this screen's label.
        Fire(action, "ButtonReset_Click")
        Assert.Equal(TimeSpan.FromMinutes(20), Main.TimePeriod)
        Assert.Equal("20:00", Main.timertext)
        Assert.Equal("20:00", action.Label1.Text)

        ' Start leaves the timer off while the label reads "0:00".
        action.Label1.Text = "0:00"
        Fire(action, "ButtonStart_Click")
        Assert.False(Main.Timer1.Enabled)
        action.Dispose()
    End Sub

    <Fact>
    Sub ActionScreenShowsTheClockLevelBlindsAndChips()
        ' Paint copies what it shows from shared state: level 3 reads index 2 of the blind arrays,
        ' and chip values get a leading space.
        Main.timertext = "12:34"
        CurrentLevel = 3
        BlindsSmall(2) = 75 : BlindsBig(2) = 150
        Chip1Value = 5 : Chip5Value = 500
        ' The chip paths must name a real picture, because Paint loads it.
        ShippedChipPictures()
        Dim action As New FormAction
        Dim designed = action.ChipPiece1.BackgroundImage
        Fire(action, "FormAction_Paint")
        Assert.Equal({"12:34", "Blind Level: 3", "75", "150", " 5", " 500"},
                     {action.Label1.Text, action.CurrentLevelText.Text, action.LabelSmallBlind.Text, action.LabelLargeBlind.Text, action.ChipPiece1.Text, action.ChipPiece5.Text})
        ' Width on a disposed Image throws ArgumentException, so these two checks show that Paint
        ' replaced the designed picture and disposed it.
        Assert.NotSame(designed, action.ChipPiece1.BackgroundImage)
        Assert.Throws(Of ArgumentException)(Function() designed.Width)

        ShowsAfterViewMenu(Of FormPayout)(action, "MenuItem5_Click")
    End Sub

    <Fact>
    Sub BlindUpAndDownStayWithinOneToTwenty()
        ' Level n uses index n - 1, so level 20 shows 200 and 400, and level 1 shows 10 and 20.
        For i = 0 To 19
            BlindsSmall(i) = 10 * (i + 1) : BlindsBig(i) = 20 * (i + 1)
        Next
        CurrentLevel = 19
        Dim action As New FormAction
        ' Two presses up from 19 stop at 20, and two presses down from 2 stop at 1. The labels
        ' follow the clamped level.
        Fire(action, "ButtonBlindUp_Click")
        Fire(action, "ButtonBlindUp_Click")
        Assert.Equal(20, CurrentLevel)
        Assert.Equal({"Blind Level: 20", "200", "400"}, {action.CurrentLevelText.Text, action.LabelSmallBlind.Text, action.LabelLargeBlind.Text})

        CurrentLevel = 2
        Fire(action, "ButtonBlindDown_Click")
        Fire(action, "ButtonBlindDown_Click")
        Assert.Equal(1, CurrentLevel)
        Assert.Equal({"Blind Level: 1", "10", "20"}, {action.CurrentLevelText.Text, action.LabelSmallBlind.Text, action.LabelLargeBlind.Text})
        action.Dispose()
    End Sub

    ''' <summary>
    ''' Ticks FormMain's clock with left seconds to go; tells whether a sound reached the speaker,
    ''' which tests/alsa-sink.conf writes to a file.
    ''' </summary>
    Private Shared Function Tick(ByVal left As Double) As Boolean
        Const speaker As String = "/tmp/bsm-sound.raw"
        ' Deleting the file first makes File.Exists report only the sound from this tick.
        File.Delete(speaker)
        Main.startTime = Date.Now
        ' A startTime of now and a TimePeriod of left leave about left seconds on the clock when
        ' the tick runs.
        Main.TimePeriod = TimeSpan.FromSeconds(left)
        Fire(Main, "Timer1_Tick")
        ' This waits up to 5 s for the background player, so the sound is written out before the
        ' file check.
        SpinWait.SpinUntil(Function() Not Main.player.Playing, 5000)
        Return File.Exists(speaker)
    End Function

    <Fact>
    Sub ClockPlaysTheWarningSoundAtOneMinute()
        ' Only the warning file exists here, so any sound that plays comes from the warning.
        WarningSound = Shipped("siren.wav")
        BlindSound = "/nowhere/blind.wav"
        CurrentLevel = 3
        ' With 60.5 s left the clock shows the whole seconds, "1:00", and plays the warning
        ' without changing the level.
        Assert.True(Tick(60.5))
        Assert.Equal("1:00", Main.timertext)
        Assert.Equal(3, CurrentLevel)

        ' At 75.5 s the clock reads "1:15" and nothing plays.
        Assert.False(Tick(75.5))
        Assert.Equal("1:15", Main.timertext)
    End Sub

    <Fact>
    Sub ClockRaisesTheLevelAtZeroAndRestartsIt()
        ' Only the blind sound exists here.
        WarningSound = "/nowhere/warning.wav"
        BlindSound = Shipped("cashreg.wav")
        BlindTime = 15
        CurrentLevel = 5
        ' With 0.5 s left, the tick raises level 5 to 6 and plays the blind sound. It sets
        ' TimePeriod to BlindTime, 15 minutes, restamps startTime and keeps the timer running.
        Assert.True(Tick(0.5))
        Assert.Equal(6, CurrentLevel)
        Assert.Equal("15:00", Main.timertext)
        Assert.Equal(TimeSpan.FromMinutes(15), Main.TimePeriod)
        Assert.InRange(Main.startTime, Date.Now.AddSeconds(-1), Date.Now)
        Assert.True(Main.Timer1.Enabled)

        ' 3600.5 s reads as "60:00": minutes are not carried into hours.
        Assert.False(Tick(3600.5))
        Assert.Equal("60:00", Main.timertext)
        Assert.Equal(6, CurrentLevel)

        ' At level 20 the zero tick still plays the sound, but the level stays at 20.
        CurrentLevel = 20
        Assert.True(Tick(0.5))
        Assert.Equal(20, CurrentLevel)
        ' Timer1 belongs to the shared FormMain, so it is stopped here to keep it from ticking
        ' into other tests.
        Main.Timer1.Enabled = False
    End Sub

End Class
