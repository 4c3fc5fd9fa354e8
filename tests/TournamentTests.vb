''' <summary>
''' J3 load a tournament: LoadSave and the .tmt file that LoadINI reads and SaveINI writes.
''' </summary>
Public Class TournamentTests

    ''' <summary>
    ''' Arrays are joined into strings so that Assert.Equal compares their numbers. The snapshot
    ''' covers the tournament values that LoadINI and SaveINI handle.
    ''' </summary>
    Private Shared Function Settings() As Object()
        Return New Object() {BlindTime, CurrentLevel, WarningSound, BlindSound, String.Join(",", BlindsSmall), String.Join(",", BlindsBig),
            Chip1Value, Chip2Value, Chip3Value, Chip4Value, Chip5Value, Chip1Amount, Chip2Amount, Chip3Amount, Chip4Amount, Chip5Amount,
            Chip1Pic, Chip2Pic, Chip3Pic, Chip4Pic, Chip5Pic, PrizePool, String.Join(",", Prize)}
    End Function

    <Fact>
    Sub LoadDefaultPicksTheDefaultTournamentAndLoadsIt()
        ' Overwriting makes the default file hold the shipped tournament.
        File.Copy(Shipped("TempDefault_Tournament.tmt"), Default_INI_File, True)
        ' Another current file, BlindTime 3 and no Chip5Pic make the changes from Default and from
        ' loading visible.
        Main.CurrentTournamentFile = "/tmp/other.tmt"
        BlindTime = 3
        Chip5Pic = Nothing
        Dim dialog As New LoadSave("Load")
        ' Default then OK sets DialogResult to OK and makes the default file current. The text box
        ' shows only the file name.
        Fire(dialog, "ButtonDefault_Click")
        Fire(dialog, "ButtonOK_Click")
        Assert.Equal(DialogResult.OK, dialog.DialogResult)
        Assert.Equal(Default_INI_File, Main.CurrentTournamentFile)
        Assert.Equal("Default_Tournament.tmt", dialog.TextBoxTmtFile.Text)

        ' Loading the shipped default gives BlindTime 20 and the black chip picture for row 5.
        ResourceModule.LoadINI(Main.CurrentTournamentFile)
        Assert.Equal(20, BlindTime)
        Assert.Equal("/My Documents/Big Slick/Black_chipsm.jpg", Chip5Pic)
    End Sub

    <Fact>
    Sub SaveModeNamesTheCurrentFile()
        Main.CurrentTournamentFile = "/tmp/Friday.tmt"
        ' In Save mode the dialog relabels its Default button and info label, and shows the
        ' current file's name without its folder.
        Dim dialog As New LoadSave("Save")
        Assert.Equal("Save Default", dialog.ButtonDefault.Text)
        Assert.Equal("Save Tournament as:", dialog.LabelLoadSaveInfo.Text)
        Assert.Equal("Friday.tmt", dialog.TextBoxTmtFile.Text)
    End Sub

    <Fact>
    Sub SaveThenLoadKeepsEveryLevelChipAndPrize()
        ' Every value here differs from the shipped tournament, so loading that file must change
        ' the snapshot.
        BlindTime = 12 : CurrentLevel = 4 : WarningSound = "/w.wav" : BlindSound = "/b.wav"
        For i = 0 To 19
            BlindsSmall(i) = 10 + i : BlindsBig(i) = 100 + i
        Next
        Chip1Value = 1 : Chip2Value = 2 : Chip3Value = 3 : Chip4Value = 4 : Chip5Value = 5
        Chip1Amount = 11 : Chip2Amount = 12 : Chip3Amount = 13 : Chip4Amount = 14 : Chip5Amount = 15
        Chip1Pic = "/1.jpg" : Chip2Pic = "/2.jpg" : Chip3Pic = "/3.jpg" : Chip4Pic = "/4.jpg" : Chip5Pic = "/5.jpg"
        PrizePool = 900
        For i = 0 To 9
            Prize(i) = 30 - i
        Next
        Dim saved = Settings()
        Dim tmt = Path.Combine(Path.GetTempPath(), "roundtrip.tmt")

        ' The test saves, loads another file, then reloads. Equal snapshots mean each value came
        ' back through the file.
        ResourceModule.SaveINI(tmt)
        ResourceModule.LoadINI(Shipped("TempDefault_Tournament.tmt"))
        Assert.NotEqual(saved, Settings())
        ResourceModule.LoadINI(tmt)
        Assert.Equal(saved, Settings())
    End Sub

    <Fact>
    Sub MissingKeysFallBackToTheirDefaults()
        Dim tmt = Path.Combine(Path.GetTempPath(), "empty.tmt")
        ' The sections are present but hold no keys, so each value falls back to its default.
        File.WriteAllText(tmt, "[Blinds]" & vbLf & "[Chips]" & vbLf & "[Payout]" & vbLf)
        ResourceModule.LoadINI(tmt)
        ' The defaults are 20 minutes, level 1, 20 for every blind, chip values 5, 10, 25, 50 and
        ' 100 with 25 of each, a pool of 0 and ten zero prizes. Paths use backslashes under \My
        ' Documents\Big Slick.
        Assert.Equal(New Object() {20, 1, "\My Documents\Big Slick\siren.wav", "\My Documents\Big Slick\cashreg.wav",
            String.Join(",", Enumerable.Repeat(20, 20)), String.Join(",", Enumerable.Repeat(20, 20)), 5, 10, 25, 50, 100, 25, 25, 25, 25, 25,
            "\My Documents\Big Slick\White_chipsm.jpg", "\My Documents\Big Slick\Red_chipsm.jpg", "\My Documents\Big Slick\Green_chipsm.jpg",
            "\My Documents\Big Slick\Blue_chipsm.jpg", "\My Documents\Big Slick\Black_chipsm.jpg", 0, String.Join(",", New Integer(9) {})}, Settings())
    End Sub

    <Fact>
    Sub AFileLackingASectionShowsTheErrorAndAMissingFileChangesNothing()
        Dim tmt = Path.Combine(Path.GetTempPath(), "nopayout.tmt")
        ' This file has no [Payout] section.
        File.WriteAllText(tmt, "[Blinds]" & vbLf & "BlindTime = 7" & vbLf & "[Chips]" & vbLf & "Chip2Value = 20" & vbLf)
        PrizePool = 123
        ' Reading it shows one message box, yet keys read before that stay set: BlindTime 7 and
        ' Chip2Value 20, while PrizePool keeps 123.
        Dim boxes = Answering(Sub() ResourceModule.LoadINI(tmt), Sub(box) Press(box, "OK"))
        Assert.Single(boxes)
        Assert.Equal(7, BlindTime)
        Assert.Equal(20, Chip2Value)
        Assert.Equal(123, PrizePool)

        BlindTime = 9
        ' A missing file shows no box and leaves BlindTime at 9.
        boxes = Answering(Sub() ResourceModule.LoadINI("/tmp/no-such-tournament.tmt"), Sub(box) Press(box, "OK"))
        Assert.Empty(boxes)
        Assert.Equal(9, BlindTime)
    End Sub

End Class
