Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The main form is FormMain's default instance, the one the other forms reach as FormMain.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Big_Slick_Mobile.FormMain
        End Sub

    End Class

End Namespace
