Imports System.Reflection
Imports System.Runtime.ExceptionServices

''' <summary>
''' Steps the tests share: FormMain's default instance, a form's own event handlers and controls,
''' the modal boxes the program opens, and the files it ships.
''' </summary>
Module Helpers

    ''' <summary>
    ''' The FormMain that the program's other forms reach as FormMain.
    ''' </summary>
    Function Main() As FormMain
        Return Big_Slick_Mobile.My.MyProject.Forms.FormMain
    End Function

    ''' <summary>
    ''' Runs a form's handler by name, as its control's event would.
    ''' </summary>
    Sub Fire(ByVal target As Object, ByVal handler As String, Optional ByVal e As EventArgs = Nothing)
        Dim method = target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic)
        Try
            method.Invoke(target, New Object() {target, e})
        Catch ex As TargetInvocationException
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' Runs action, handing each modal form it opens to answer; returns their titles in order.
    ''' </summary>
    Function Answering(ByVal action As Action, ByVal answer As Action(Of Form)) As List(Of String)
        Dim titles As New List(Of String)
        Dim seen As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Modal AndAlso seen.Add(f)).ToList()
                                           titles.Add(box.Text)
                                           answer(box)
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return titles
    End Function

    ''' <summary>
    ''' Clicks the button of a shown form that bears text.
    ''' </summary>
    Sub Press(ByVal box As Form, ByVal text As String)
        box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = text).PerformClick()
    End Sub

    ''' <summary>
    ''' Picks item of a screen's View menu: the screen closes and a T opens (then closed here).
    ''' </summary>
    Sub ShowsAfterViewMenu(Of T As Form)(ByVal screen As Form, ByVal item As String)
        screen.Show()
        Fire(screen, item)
        Assert.True(screen.IsDisposed)
        Application.OpenForms.OfType(Of T)().Single().Dispose()
    End Sub

    ''' <summary>
    ''' Points the five chip rows at a shipped picture, so the screens that draw them can load it.
    ''' </summary>
    Sub ShippedChipPictures()
        Chip1Pic = Shipped("White_chipsm.jpg") : Chip2Pic = Chip1Pic : Chip3Pic = Chip1Pic : Chip4Pic = Chip1Pic : Chip5Pic = Chip1Pic
    End Sub

    Function Shipped(ByVal name As String) As String
        Return Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../src/Data", name))
    End Function

End Module
