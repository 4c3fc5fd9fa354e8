' Persists two kinds of settings as INI text: a system file with a user name and product key in a
' General section, and tournament files with blind levels, chips and payouts in Blinds, Chips and
' Payout sections. Each load opens the file with IniConfigSource and copies keys into the shared
' fields, each key with its own fallback default, showing errors from parsing and copying in a
' message box. Each save deletes the file, recreates it empty, adds the sections anew and writes
' every field, so the file keeps only keys this module knows. GetScreenRatios stands apart and
' scales the screen against a 240 by 320 baseline.
Imports Nini.Config
''' <summary>
''' Reads and writes the system and tournament settings files through Nini's IniConfigSource and
''' keeps the screen scale factors. The settings themselves live in DataUnit's Shared fields.
''' </summary>
Module ResourceModule
    ''' <summary>
    ''' The file constants below spell out this directory in full instead of building on ProgramDir,
    ''' so editing ProgramDir alone moves none of them.
    ''' </summary>
    Public Const ProgramDir As String = "\Program Files\Big Slick Mobile\"
    Public Const TempDefault_INI_File As String = "\Program Files\Big Slick Mobile\TempDefault_Tournament.tmt"
    Public Const Default_INI_File As String = "\Program Files\Big Slick Mobile\Default_Tournament.tmt"
    Public Const Program_INI_File As String = "\Program Files\Big Slick Mobile\SystemSetup.bsm"
    ''' <summary>
    ''' Scale factors relative to a 240-wide, 320-high layout; they stay 0.0 until GetScreenRatios
    ''' runs, so anything multiplied by them before then comes out as zero.
    ''' </summary>
    Public Screen_Height_Ratio As Double
    Public Screen_Width_Ratio As Double

    ''' <summary>
    ''' Fills UserName and ProductKey from the General section of the system file; when the file is
    ''' absent nothing is assigned and both keep their previous values.
    ''' </summary>
    Public Sub LoadSystemINI()
        Dim Config As IniConfigSource

        If System.IO.File.Exists(Program_INI_File) Then
            Try
                Config = New IniConfigSource(Program_INI_File)
                UserName = Config.Configs("General").GetString("UserName", "")
                ' ProductKey is upper-cased on load, so callers see it in upper case whatever case
                ' the file holds; an absent key gives an empty string.
                ProductKey = Config.Configs("General").GetString("ProductKey", "").ToUpper
                Config = Nothing
            Catch ex As Exception
                ' A failure after UserName is read leaves UserName updated and ProductKey
                ' unchanged; the error is shown and not rethrown.
                MsgBox("Error Loading system data" & Chr(13) & Chr(10) & ex.ToString)
                Config = Nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the system file from scratch with the current UserName and ProductKey.
    ''' </summary>
    Public Sub SaveSystemINI()
        Dim Config As IniConfigSource

        ' Delete and CreateText sit outside the Try, so an IO error here, such as a missing
        ' directory, reaches the caller instead of the message box.
        System.IO.File.Delete(Program_INI_File)
        ' IniConfigSource loads from the path it is given, so an empty file is created and closed
        ' first, releasing the handle before Nini opens it.
        Dim StreamWriter As System.IO.StreamWriter = System.IO.File.CreateText(Program_INI_File)
        StreamWriter.Close()

        If System.IO.File.Exists(Program_INI_File) Then
            Try
                Config = New IniConfigSource(Program_INI_File)
                ' The recreated file is empty, so the General section has to be added before
                ' Configs("General") has anything to set keys on.
                Config.AddConfig("General")
                Config.Configs("General").Set("UserName", UserName)
                Config.Configs("General").Set("ProductKey", ProductKey)

                ' Save writes back to the path the source was loaded from.
                Config.Save()
                Config = Nothing
            Catch ex As Exception
                MsgBox("Error Loading system data" & Chr(13) & Chr(10) & ex.ToString)
                Config = Nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Loads one tournament file into the blind, chip and payout fields; a missing file leaves
    ''' every field untouched.
    ''' </summary>
    Public Sub LoadINI(ByVal TmtFile As String)
        Dim Config As IniConfigSource

        If System.IO.File.Exists(TmtFile) Then
            Try
                Config = New IniConfigSource(TmtFile)
                ' Every key has its own fallback, so a file missing some keys still loads: without
                ' BlindTime it gives 20, without CurrentLevel it gives level 1.
                BlindTime = Config.Configs("Blinds").GetInt("BlindTime", 20)
                CurrentLevel = Config.Configs("Blinds").GetInt("CurrentLevel", 1)
                BlindSound = Config.Configs("Blinds").GetString("BlindSound", "\My Documents\Big Slick\cashreg.wav")
                WarningSound = Config.Configs("Blinds").GetString("WarningSound", "\My Documents\Big Slick\siren.wav")
                ' Keys are numbered from 1 and array slots from 0, so BlindsSmall5 lands in
                ' BlindsSmall(4); the array must hold at least 20 slots or index 19 throws and is
                ' caught below.
                BlindsSmall(0) = Config.Configs("Blinds").GetInt("BlindsSmall1", 20)
                BlindsSmall(1) = Config.Configs("Blinds").GetInt("BlindsSmall2", 20)
                BlindsSmall(2) = Config.Configs("Blinds").GetInt("BlindsSmall3", 20)
                BlindsSmall(3) = Config.Configs("Blinds").GetInt("BlindsSmall4", 20)
                BlindsSmall(4) = Config.Configs("Blinds").GetInt("BlindsSmall5", 20)
                BlindsSmall(5) = Config.Configs("Blinds").GetInt("BlindsSmall6", 20)
                BlindsSmall(6) = Config.Configs("Blinds").GetInt("BlindsSmall7", 20)
                BlindsSmall(7) = Config.Configs("Blinds").GetInt("BlindsSmall8", 20)
                BlindsSmall(8) = Config.Configs("Blinds").GetInt("BlindsSmall9", 20)
                BlindsSmall(9) = Config.Configs("Blinds").GetInt("BlindsSmall10", 20)
                BlindsSmall(10) = Config.Configs("Blinds").GetInt("BlindsSmall11", 20)
                BlindsSmall(11) = Config.Configs("Blinds").GetInt("BlindsSmall12", 20)
                BlindsSmall(12) = Config.Configs("Blinds").GetInt("BlindsSmall13", 20)
                BlindsSmall(13) = Config.Configs("Blinds").GetInt("BlindsSmall14", 20)
                BlindsSmall(14) = Config.Configs("Blinds").GetInt("BlindsSmall15", 20)
                BlindsSmall(15) = Config.Configs("Blinds").GetInt("BlindsSmall16", 20)
                BlindsSmall(16) = Config.Configs("Blinds").GetInt("BlindsSmall17", 20)
                BlindsSmall(17) = Config.Configs("Blinds").GetInt("BlindsSmall18", 20)
                BlindsSmall(18) = Config.Configs("Blinds").GetInt("BlindsSmall19", 20)
                BlindsSmall(19) = Config.Configs("Blinds").GetInt("BlindsSmall20", 20)
                ' Big blinds use the same key-to-index shift; the default of 20 equals the
                ' small-blind default, so a level missing both keys reads as 20/20.
                BlindsBig(0) = Config.Configs("Blinds").GetInt("BlindsBig1", 20)
                BlindsBig(1) = Config.Configs("Blinds").GetInt("BlindsBig2", 20)
                BlindsBig(2) = Config.Configs("Blinds").GetInt("BlindsBig3", 20)
                BlindsBig(3) = Config.Configs("Blinds").GetInt("BlindsBig4", 20)
                BlindsBig(4) = Config.Configs("Blinds").GetInt("BlindsBig5", 20)
                BlindsBig(5) = Config.Configs("Blinds").GetInt("BlindsBig6", 20)
                BlindsBig(6) = Config.Configs("Blinds").GetInt("BlindsBig7", 20)
                BlindsBig(7) = Config.Configs("Blinds").GetInt("BlindsBig8", 20)
                BlindsBig(8) = Config.Configs("Blinds").GetInt("BlindsBig9", 20)
                BlindsBig(9) = Config.Configs("Blinds").GetInt("BlindsBig10", 20)
                BlindsBig(10) = Config.Configs("Blinds").GetInt("BlindsBig11", 20)
                BlindsBig(11) = Config.Configs("Blinds").GetInt("BlindsBig12", 20)
                BlindsBig(12) = Config.Configs("Blinds").GetInt("BlindsBig13", 20)
                BlindsBig(13) = Config.Configs("Blinds").GetInt("BlindsBig14", 20)
                BlindsBig(14) = Config.Configs("Blinds").GetInt("BlindsBig15", 20)
                BlindsBig(15) = Config.Configs("Blinds").GetInt("BlindsBig16", 20)
                BlindsBig(16) = Config.Configs("Blinds").GetInt("BlindsBig17", 20)
                BlindsBig(17) = Config.Configs("Blinds").GetInt("BlindsBig18", 20)
                BlindsBig(18) = Config.Configs("Blinds").GetInt("BlindsBig19", 20)
                BlindsBig(19) = Config.Configs("Blinds").GetInt("BlindsBig20", 20)

                ' With missing keys the chips default to values 5, 10, 25, 50 and 100 with 25 of
                ' each.
                Chip1Value = Config.Configs("Chips").GetInt("Chip1Value", 5)
                Chip2Value = Config.Configs("Chips").GetInt("Chip2Value", 10)
                Chip3Value = Config.Configs("Chips").GetInt("Chip3Value", 25)
                Chip4Value = Config.Configs("Chips").GetInt("Chip4Value", 50)
                Chip5Value = Config.Configs("Chips").GetInt("Chip5Value", 100)
                Chip1Amount = Config.Configs("Chips").GetInt("Chip1Amount", 25)
                Chip2Amount = Config.Configs("Chips").GetInt("Chip2Amount", 25)
                Chip3Amount = Config.Configs("Chips").GetInt("Chip3Amount", 25)
                Chip4Amount = Config.Configs("Chips").GetInt("Chip4Amount", 25)
                Chip5Amount = Config.Configs("Chips").GetInt("Chip5Amount", 25)
                Chip1Pic = Config.Configs("Chips").GetString("Chip1Pic", "\My Documents\Big Slick\White_chipsm.jpg")
                Chip2Pic = Config.Configs("Chips").GetString("Chip2Pic", "\My Documents\Big Slick\Red_chipsm.jpg")
                Chip3Pic = Config.Configs("Chips").GetString("Chip3Pic", "\My Documents\Big Slick\Green_chipsm.jpg")
                Chip4Pic = Config.Configs("Chips").GetString("Chip4Pic", "\My Documents\Big Slick\Blue_chipsm.jpg")
                Chip5Pic = Config.Configs("Chips").GetString("Chip5Pic", "\My Documents\Big Slick\Black_chipsm.jpg")

                ' Payout defaults are 0, and Prize1 to Prize10 map to Prize(0) to Prize(9), so
                ' Prize needs at least 10 slots.
                PrizePool = Config.Configs("Payout").GetInt("PrizePool", 0)
                Prize(0) = Config.Configs("Payout").GetInt("Prize1", 0)
                Prize(1) = Config.Configs("Payout").GetInt("Prize2", 0)
                Prize(2) = Config.Configs("Payout").GetInt("Prize3", 0)
                Prize(3) = Config.Configs("Payout").GetInt("Prize4", 0)
                Prize(4) = Config.Configs("Payout").GetInt("Prize5", 0)
                Prize(5) = Config.Configs("Payout").GetInt("Prize6", 0)
                Prize(6) = Config.Configs("Payout").GetInt("Prize7", 0)
                Prize(7) = Config.Configs("Payout").GetInt("Prize8", 0)
                Prize(8) = Config.Configs("Payout").GetInt("Prize9", 0)
                Prize(9) = Config.Configs("Payout").GetInt("Prize10", 0)
                Config = Nothing
            Catch ex As Exception
                ' Sections are read in the order Blinds, Chips, Payout, so an exception midway
                ' leaves earlier fields holding the file's values and later ones their previous
                ' values.
                MsgBox("Error Loading data" & Chr(13) & Chr(10) & ex.ToString)
                Config = Nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes every tournament field into TmtFile, replacing its whole contents; it uses the same
    ''' section and key names LoadINI reads.
    ''' </summary>
    Public Sub SaveINI(ByVal TmtFile As String)
        Dim Config As IniConfigSource

        Try
            ' Unlike SaveSystemINI, the delete and recreate are inside the Try, so an IO failure
            ' is shown in the message box, and the file may be left deleted or empty.
            System.IO.File.Delete(TmtFile)
            Dim StreamWriter As System.IO.StreamWriter = System.IO.File.CreateText(TmtFile)
            StreamWriter.Close()


            Config = New IniConfigSource(TmtFile)
            Config.AddConfig("Blinds")
            ' Integer fields go to Set as they are; Nini stores them as text, which LoadINI turns
            ' back into numbers with GetInt.
            Config.Configs("Blinds").Set("BlindTime", BlindTime)
            Config.Configs("Blinds").Set("CurrentLevel", CurrentLevel)
            ' WarningSound is written before BlindSound, the reverse of LoadINI's order, which
            ' does not matter because keys are looked up by name.
            Config.Configs("Blinds").Set("WarningSound", WarningSound)
            Config.Configs("Blinds").Set("BlindSound", BlindSound)
            ' Slot i is written under key i+1, the inverse of LoadINI's mapping, e.g.
            ' BlindsSmall(0) becomes BlindsSmall1.
            Config.Configs("Blinds").Set("BlindsSmall1", BlindsSmall(0))
            Config.Configs("Blinds").Set("BlindsSmall2", BlindsSmall(1))
            Config.Configs("Blinds").Set("BlindsSmall3", BlindsSmall(2))
            Config.Configs("Blinds").Set("BlindsSmall4", BlindsSmall(3))
            Config.Configs("Blinds").Set("BlindsSmall5", BlindsSmall(4))
            Config.Configs("Blinds").Set("BlindsSmall6", BlindsSmall(5))
            Config.Configs("Blinds").Set("BlindsSmall7", BlindsSmall(6))
            Config.Configs("Blinds").Set("BlindsSmall8", BlindsSmall(7))
            Config.Configs("Blinds").Set("BlindsSmall9", BlindsSmall(8))
            Config.Configs("Blinds").Set("BlindsSmall10", BlindsSmall(9))
            Config.Configs("Blinds").Set("BlindsSmall11", BlindsSmall(10))
            Config.Configs("Blinds").Set("BlindsSmall12", BlindsSmall(11))
            Config.Configs("Blinds").Set("BlindsSmall13", BlindsSmall(12))
            Config.Configs("Blinds").Set("BlindsSmall14", BlindsSmall(13))
            Config.Configs("Blinds").Set("BlindsSmall15", BlindsSmall(14))
            Config.Configs("Blinds").Set("BlindsSmall16", BlindsSmall(15))
            Config.Configs("Blinds").Set("BlindsSmall17", BlindsSmall(16))
            Config.Configs("Blinds").Set("BlindsSmall18", BlindsSmall(17))
            Config.Configs("Blinds").Set("BlindsSmall19", BlindsSmall(18))
            Config.Configs("Blinds").Set("BlindsSmall20", BlindsSmall(19))
            Config.Configs("Blinds").Set("BlindsBig1", BlindsBig(0))
            Config.Configs("Blinds").Set("BlindsBig2", BlindsBig(1))
            Config.Configs("Blinds").Set("BlindsBig3", BlindsBig(2))
            Config.Configs("Blinds").Set("BlindsBig4", BlindsBig(3))
            Config.Configs("Blinds").Set("BlindsBig5", BlindsBig(4))
            Config.Configs("Blinds").Set("BlindsBig6", BlindsBig(5))
            Config.Configs("Blinds").Set("BlindsBig7", BlindsBig(6))
            Config.Configs("Blinds").Set("BlindsBig8", BlindsBig(7))
            Config.Configs("Blinds").Set("BlindsBig9", BlindsBig(8))
            Config.Configs("Blinds").Set("BlindsBig10", BlindsBig(9))
            Config.Configs("Blinds").Set("BlindsBig11", BlindsBig(10))
            Config.Configs("Blinds").Set("BlindsBig12", BlindsBig(11))
            Config.Configs("Blinds").Set("BlindsBig13", BlindsBig(12))
            Config.Configs("Blinds").Set("BlindsBig14", BlindsBig(13))
            Config.Configs("Blinds").Set("BlindsBig15", BlindsBig(14))
            Config.Configs("Blinds").Set("BlindsBig16", BlindsBig(15))
            Config.Configs("Blinds").Set("BlindsBig17", BlindsBig(16))
            Config.Configs("Blinds").Set("BlindsBig18", BlindsBig(17))
            Config.Configs("Blinds").Set("BlindsBig19", BlindsBig(18))
            Config.Configs("Blinds").Set("BlindsBig20", BlindsBig(19))
            ' Each section is added just before its keys are set, since the freshly created file
            ' has no sections.
            Config.AddConfig("Chips")
            Config.Configs("Chips").Set("Chip1Value", Chip1Value)
            Config.Configs("Chips").Set("Chip2Value", Chip2Value)
            Config.Configs("Chips").Set("Chip3Value", Chip3Value)
            Config.Configs("Chips").Set("Chip4Value", Chip4Value)
            Config.Configs("Chips").Set("Chip5Value", Chip5Value)
            Config.Configs("Chips").Set("Chip1Amount", Chip1Amount)
            Config.Configs("Chips").Set("Chip2Amount", Chip2Amount)
            Config.Configs("Chips").Set("Chip3Amount", Chip3Amount)
            Config.Configs("Chips").Set("Chip4Amount", Chip4Amount)
            Config.Configs("Chips").Set("Chip5Amount", Chip5Amount)
            Config.Configs("Chips").Set("Chip1Pic", Chip1Pic)
            Config.Configs("Chips").Set("Chip2Pic", Chip2Pic)
            Config.Configs("Chips").Set("Chip3Pic", Chip3Pic)
            Config.Configs("Chips").Set("Chip4Pic", Chip4Pic)
            Config.Configs("Chips").Set("Chip5Pic", Chip5Pic)
            Config.AddConfig("Payout")
            Config.Configs("Payout").Set("PrizePool", PrizePool)
            Config.Configs("Payout").Set("Prize1", Prize(0))
            Config.Configs("Payout").Set("Prize2", Prize(1))
            Config.Configs("Payout").Set("Prize3", Prize(2))
            Config.Configs("Payout").Set("Prize4", Prize(3))
            Config.Configs("Payout").Set("Prize5", Prize(4))
            Config.Configs("Payout").Set("Prize6", Prize(5))
            Config.Configs("Payout").Set("Prize7", Prize(6))
            Config.Configs("Payout").Set("Prize8", Prize(7))
            Config.Configs("Payout").Set("Prize9", Prize(8))
            Config.Configs("Payout").Set("Prize10", Prize(9))

            ' Nothing reaches disk until Save, so a failure in any Set above leaves the file
            ' empty.
            Config.Save()
            Config = Nothing
        Catch ex As Exception
            MsgBox("Error Saving data" & Chr(13) & Chr(10) & ex.ToString)
            Config = Nothing
        End Try
    End Sub


    ''' <summary>
    ''' Divides the primary screen size by the 240 by 320 baseline: a 480 by 640 screen gives 2.0
    ''' for both, and a 240 by 400 screen gives width 1.0 and height 1.25.
    ''' </summary>
    Public Sub GetScreenRatios()
        ' VB's / operator returns a Double even for integer operands, so the ratios keep their
        ' fractions instead of truncating.
        Screen_Width_Ratio = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width / 240
        Screen_Height_Ratio = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height / 320
    End Sub
End Module
