''' <summary>
''' Checks that starting the program shows Geral and no other form.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheProgramStartsOnGeral()
        Dim shown As New List(Of Form)
        ' Main runs the message loop and blocks, so this timer fires inside it, records the
        ' visible forms and closes them so that Main returns.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   shown.AddRange(Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible))
                                   shown.ForEach(Sub(f) f.Close())
                               End Sub
        timer.Start()
        App.MyApplication.Main(New String() {})
        Assert.IsType(Of Geral)(Assert.Single(shown))
    End Sub

End Class
