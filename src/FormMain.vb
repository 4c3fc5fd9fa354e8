' Main form of a tournament blind timer that prepares a default tournament settings file on load
' and gates the app behind a name-and-key registration check. CheckReg loads the system INI,
' compares the stored key with one derived from the user name by get_key, and either shows the
' main panel and loads a tournament or shows the registration panel. Timer1_Tick counts down each
' blind level from startTime and TimePeriod, plays a warning sound at one minute and a level sound
' at zero, then starts the next level. On closing, registered users get a save dialog before the
' current tournament file is written.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports OpenNETCF.Media.WaveAudio
Imports Microsoft.WindowsCE.Forms

Public Class FormMain

    ''' <summary>
    ''' Moment the current blind level began; each tick measures elapsed time from here.
    ''' </summary>
    Public startTime As Date
    ''' <summary>
    ''' Length of the current level, reset from BlindTime at load and at each level change.
    ''' </summary>
    Public TimePeriod As TimeSpan = TimeSpan.FromMinutes(BlindTime)
    Public timertext As String
    Public player As New Player
    ''' <summary>
    ''' Set only by CheckReg, and decides whether tournament data is saved on exit.
    ''' </summary>
    Public Registered As Boolean = False
    Public CurrentTournamentFile As String


    Private Sub FormMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Dim quit As MsgBoxResult
        quit = MsgBox("Exit Big Slick Mobile?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Quit")

        If quit = MsgBoxResult.Yes Then

            'save tournament if registered
            If Registered = True Then

                Dim os As New LoadSave("Save")
                os.ShowDialog()
                os.Dispose()

                ResourceModule.SaveINI(CurrentTournamentFile)
            End If

            Timer1.Enabled = False
            Timer1.Dispose()

        Else
            ' Cancelling keeps the form open when the user answers No.
            e.Cancel = True
        End If


    End Sub

    Private Sub FormMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        'get screen ratios
        ResourceModule.GetScreenRatios()

        'Clean up TempDefault_Tournament.tmt file...

        If File.Exists(TempDefault_INI_File) Then
            Dim fi4 As New FileInfo(TempDefault_INI_File)
            ' The read-only flag is cleared so the later copy and delete of the temp file do not
            ' fail.
            If (fi4.Attributes And FileAttributes.ReadOnly) <> 0 Then
                fi4.Attributes = FileAttributes.Normal
            End If
            fi4 = Nothing
        End If


        'see is theres a default tournament file
        If File.Exists(Default_INI_File) = False Then

            ' Runs only when no default exists, and then needs the temp file to be present or the
            ' copy throws.
            File.Copy(TempDefault_INI_File, Default_INI_File, False)
        End If


        If File.Exists(TempDefault_INI_File) Then
            File.Delete(TempDefault_INI_File)
        End If


        'Set the initial tournament file to the default
        CurrentTournamentFile = Default_INI_File

        Timer1.Enabled = False
        TimePeriod = TimeSpan.FromMinutes(BlindTime)
        timertext = BlindTime.ToString & ":00"

        'check registration
        Call CheckReg()

        player = New Player


    End Sub

    Sub CheckReg()

        ResourceModule.LoadSystemINI()

        TextBoxUserName.Text = UserName
        TextBoxKey.Text = ProductKey
        LabelRegistration.Text = "Registered to:  " & UserName

        ' In VB an empty string equals Nothing, so a blank name never registers, and get_key then
        ' returns an empty string instead of failing on Substring.
        If UserName <> Nothing And Trim(UserName) <> "" And ProductKey = get_key.ToUpper Then
            PanelMain.BringToFront()
            PictureLogo.BringToFront()
            LabelVer.BringToFront()
            Registered = True
            ' A registered user no longer needs the soft keyboard, so it is turned off.
            InputPanel1.Enabled = False

            'try to load tournament
            Dim ol As New LoadSave("Load")
            ol.ShowDialog()
            ol.Dispose()

            ResourceModule.LoadINI(CurrentTournamentFile)
        Else
            PanelReg.BringToFront()
            LabelVer.BringToFront()
            Registered = False
            InputPanel1.Enabled = True
        End If

    End Sub

    Function get_key() As String

        Dim txt As String
        Dim ret As String = ""
        Dim X As Integer
        Dim num As String
        Dim objMD5 As New MD5CryptoServiceProvider
        Dim bytValue() As Byte
        Dim bytHash() As Byte

        If UserName <> Nothing Then

            ' The key input joins the name's last character, a fixed text, the whole name in upper
            ' case, another fixed text and the first character.
            txt = UserName.Substring(UserName.Length - 1, 1).ToUpper & "edrf23" & UserName.ToUpper & "n@3-+sS.g[" & UserName.Substring(0, 1).ToUpper

            bytValue = System.Text.Encoding.ASCII.GetBytes(txt)
            bytHash = objMD5.ComputeHash(bytValue)
            ' Only bytes 8 to 15 of the 16-byte MD5 digest are used, each as two upper-case hex
            ' digits, giving a 16-character key.
            For X = 8 To bytHash.Length - 1
                num = Hex(bytHash(X)).ToString
                If num.Length = 1 Then num = "0" & num
                ret &= num
            Next

        End If
        Return ret

    End Function

    Private Sub ButtonOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOK.Click

        UserName = TextBoxUserName.Text
        ' The key is upper-cased to match get_key's upper-case hex before CheckReg compares them.
        ProductKey = TextBoxKey.Text.ToUpper
        ResourceModule.SaveSystemINI()

        'check reg
        Call CheckReg()

    End Sub

    Private Sub ButtonAction_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAction.Click

        Dim ActionPage As New FormAction
        ActionPage.Show()
        ActionPage = Nothing

    End Sub

    Private Sub ButtonBlinds_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonBlinds.Click

        Dim BlindsPage As New FormBlinds
        BlindsPage.Show()
        BlindsPage = Nothing

    End Sub

    Private Sub ButtonChips_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonChips.Click

        Dim ChipsPage As New FormChips
        ChipsPage.Show()
        ChipsPage = Nothing

    End Sub

    Private Sub ButtonPayout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPayout.Click

        Dim PayoutPage As New FormPayout
        PayoutPage.Show()
        PayoutPage = Nothing

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Remaining time is TimePeriod minus elapsed time. With a 15-minute level and 14:05
        ' elapsed, ts is 55 seconds and the text becomes 0:55.
        Dim ts As TimeSpan = TimePeriod + startTime.Subtract(Date.Now)
        If (ts.Seconds.ToString.Length = 1) Then
            timertext = Fix(ts.TotalMinutes).ToString & ":0" & ts.Seconds.ToString
        Else
            timertext = Fix(ts.TotalMinutes).ToString & ":" & ts.Seconds.ToString
        End If

        ' The warning sound plays when exactly one minute is left, unless a sound is already
        ' playing.
        If timertext = "1:00" And player.Playing = False Then
            Dim soundStream As Stream = File.OpenRead(WarningSound)
            player.Play(soundStream)
        End If

        If ts.TotalSeconds < 1 And player.Playing = False Then
            Timer1.Enabled = False
            TimePeriod = TimePeriod + startTime.Subtract(Date.Now)
            Dim soundStream As Stream = File.OpenRead(BlindSound)
            player.Play(soundStream)

            CurrentLevel += 1
            ' The level never goes past 20.
            If CurrentLevel > 20 Then CurrentLevel = 20
            startTime = Date.Now
            TimePeriod = TimeSpan.FromMinutes(BlindTime)
            timertext = BlindTime.ToString & ":00"

            Timer1.Enabled = True
        End If

    End Sub

    Private Sub TextBoxKey_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxKey.KeyPress

        ' Only hex digits, backspace, Enter and '.' get through. Any other key is dropped by
        ' marking it handled.
        If Char.IsNumber(e.KeyChar) Then
        ElseIf e.KeyChar = Chr(Keys.Back) Then
        ElseIf e.KeyChar = Chr(Keys.Enter) Then
        ElseIf e.KeyChar = "."c Then
        ElseIf (e.KeyChar >= "A"c And e.KeyChar <= "F"c) Or (e.KeyChar >= "a"c And e.KeyChar <= "f"c) Then
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub InputPanel1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InputPanel1.EnabledChanged

        ' While unregistered, any attempt to disable the soft keyboard is undone so the name and
        ' key can still be typed.
        If Registered = False Then
            InputPanel1.Enabled = True
        End If

    End Sub
End Class
