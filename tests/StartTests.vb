Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' J1 start, J2 register and J4 save on exit: FormMain and the system settings file.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Child index 0 is the top of a WinForms z-order, so a lower index for PanelReg means it lies
    ''' over PanelMain. The form must also be unregistered.
    ''' </summary>
    Private Shared Function RegistrationShown(ByVal form As FormMain) As Boolean
        Return form.Controls.GetChildIndex(form.PanelReg) < form.Controls.GetChildIndex(form.PanelMain) AndAlso Not form.Registered
    End Function

    <Fact>
    Sub StartInstallsTheDefaultTournamentAndShowsRegistration()
        ' Deleting both settings files and copying in the shipped temporary tournament sets up a
        ' first start.
        File.Delete(Program_INI_File)
        File.Delete(Default_INI_File)
        File.Copy(Shipped("TempDefault_Tournament.tmt"), TempDefault_INI_File)
        ' Name and key are cleared so that nothing left from earlier tests counts as a
        ' registration.
        DataUnit.UserName = Nothing
        DataUnit.ProductKey = Nothing
        Dim app = Big_Slick_Mobile.My.MyProject.Application
        ' OnCreateMainForm is protected, so it is reached through reflection. MainForm must be the
        ' same default instance that Main returns.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Assert.Same(Main, app.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app))

        Fire(Main, "FormMain_Load")

        ' Load moves the temporary file into place as the default tournament, removes the
        ' temporary copy and makes the default file current.
        Assert.Equal(File.ReadAllText(Shipped("TempDefault_Tournament.tmt")), File.ReadAllText(Default_INI_File))
        Assert.False(File.Exists(TempDefault_INI_File))
        Assert.Equal(Default_INI_File, Main.CurrentTournamentFile)
        Assert.Equal(Screen.PrimaryScreen.Bounds.Width / 240, Screen_Width_Ratio)
        Assert.True(RegistrationShown(Main))
        ' The soft keyboard is switched on along with the registration panel.
        Assert.True(Main.InputPanel1.Enabled)

        ' A later start keeps the user's own default tournament.
        File.WriteAllText(Default_INI_File, "[Blinds]")
        ' The temporary file is removed again even when the existing default is kept.
        File.Copy(Shipped("TempDefault_Tournament.tmt"), TempDefault_INI_File)
        Fire(Main, "FormMain_Load")
        Assert.Equal("[Blinds]", File.ReadAllText(Default_INI_File))
        Assert.False(File.Exists(TempDefault_INI_File))
    End Sub

    <Fact>
    Sub RegisterStoresNameAndUpperCasedKeyAndKeepsThePanelOnAWrongKey()
        Main.TextBoxUserName.Text = "Jane Doe"
        Main.TextBoxKey.Text = "abc123"
        ' OK writes the name as typed and the key upper-cased to the program settings file, and
        ' shows the name in LabelRegistration. With this key the registration panel stays in
        ' front.
        Fire(Main, "ButtonOK_Click")

        Dim stored = File.ReadAllText(Program_INI_File)
        Assert.Contains("UserName = Jane Doe", stored)
        Assert.Contains("ProductKey = ABC123", stored)
        Assert.True(RegistrationShown(Main))
        Assert.Equal("Registered to:  Jane Doe", Main.LabelRegistration.Text)

        ' A blank name also leaves the panel shown.
        Main.TextBoxUserName.Text = "  "
        Fire(Main, "ButtonOK_Click")
        Assert.True(RegistrationShown(Main))
    End Sub

    <Fact>
    Sub KeyBoxLetsThroughOnlyHexDigitsPeriodBackspaceAndEnter()
        ' Codes 8 (backspace) and 13 (enter) join the hex digits and the period. Each allowed key
        ' leaves Handled False, and every other key sets it True.
        For Each key In "09AFaf." & ChrW(8) & ChrW(13) & "gGzZ-+ "
            Dim e As New KeyPressEventArgs(key)
            Fire(Main, "TextBoxKey_KeyPress", e)
            Assert.Equal("gGzZ-+ ".Contains(key), e.Handled)
        Next
    End Sub

    <Fact>
    Sub SystemSettingsKeepTheNameAndReadTheKeyUpperCased()
        ' LoadSystemINI reads the [General] section: the name as written, the key upper-cased.
        File.WriteAllText(Program_INI_File, "[General]" & vbLf & "UserName = Ann Lee" & vbLf & "ProductKey = ab12" & vbLf)
        ResourceModule.LoadSystemINI()
        Assert.Equal("Ann Lee", DataUnit.UserName)
        Assert.Equal("AB12", DataUnit.ProductKey)

        DataUnit.UserName = "Bo"
        ' Clearing UserName before reloading proves that the saved value comes back from the file.
        ResourceModule.SaveSystemINI()
        DataUnit.UserName = Nothing
        ResourceModule.LoadSystemINI()
        Assert.Equal("Bo", DataUnit.UserName)
        Assert.Equal("AB12", DataUnit.ProductKey)

        ' No file: both values stay.
        File.Delete(Program_INI_File)
        ' With no file, the values in DataUnit stay as they were.
        ResourceModule.LoadSystemINI()
        Assert.Equal("Bo", DataUnit.UserName)
    End Sub

    <Fact>
    Sub ClosingAsksToExitAndSavesWhenRegistered()
        Dim e As New CancelEventArgs()
        ' Closing asks in a box titled "Quit". No sets Cancel, so the form stays open.
        Dim boxes = Answering(Sub() Fire(Main, "FormMain_Closing", e), Sub(box) Press(box, "No"))
        Assert.Equal({"Quit"}, boxes)
        Assert.True(e.Cancel)

        e = New CancelEventArgs()
        ' Yes leaves Cancel False, so the form may close.
        boxes = Answering(Sub() Fire(Main, "FormMain_Closing", e), Sub(box) Press(box, "Yes"))
        Assert.Equal({"Quit"}, boxes)
        Assert.False(e.Cancel)

        ' Registered: Yes opens the save dialog, and the tournament goes to the file picked there.
        Main.Dispose()
        ' After Dispose, the My.Forms default instance comes back as a new FormMain, and that new
        ' form is marked registered.
        Main.Registered = True
        ' The current file points elsewhere and the default file is deleted, so the file check
        ' proves that the dialog's Default button picked where to save.
        Main.CurrentTournamentFile = "/tmp/picked.tmt"
        File.Delete(Default_INI_File)
        ResourceModule.LoadINI(Shipped("TempDefault_Tournament.tmt"))
        ' A BlindTime of 13 differs from the loaded tournament and marks what was saved.
        DataUnit.BlindTime = 13
        e = New CancelEventArgs()
        boxes = Answering(Sub() Fire(Main, "FormMain_Closing", e),
                          Sub(box)
                              ' The save dialog is a LoadSave titled "File". Default then OK saves
                              ' to the default tournament file.
                              If TypeOf box Is LoadSave Then
                                  Find(Of Button)(box, "ButtonDefault").PerformClick()
                                  Find(Of Button)(box, "ButtonOK").PerformClick()
                              Else
                                  Press(box, "Yes")
                              End If
                          End Sub)
        Assert.Equal({"Quit", "File"}, boxes)
        Assert.Contains("BlindTime = 13", File.ReadAllText(Default_INI_File))
        ' Disposed so that the next test gets a fresh FormMain.
        Main.Dispose()
    End Sub

End Class
