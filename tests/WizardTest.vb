''' <summary>
''' Base of the tests that go through the program's screens. Every modal dialog (MsgBox, InputBox)
''' that opens is kept in Dialogs and handed to Answer, which closes it unless a test says
''' otherwise; at the end every open screen is closed, so the next test gets new default forms.
''' </summary>
Public MustInherit Class WizardTest
    Implements IDisposable

    Private ReadOnly answerer As New Timer With {.Interval = 50}
    Protected ReadOnly Dialogs As New List(Of Form)
    Protected Answer As Action(Of Form) = Sub(dialog) dialog.Close()

    Public Sub New()
        AddHandler answerer.Tick, Sub()
                                      For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso Not Dialogs.Contains(f)).ToList()
                                          Dialogs.Add(dialog)
                                          Answer(dialog)
                                      Next
                                  End Sub
        answerer.Start()
    End Sub

    Friend Shared ReadOnly Property Screens As App.MyProject.MyForms
        Get
            Return App.MyProject.Forms
        End Get
    End Property

    ''' <summary>Opens Geral, ticks the equipment that pick names and goes on to its data screen.</summary>
    Friend Shared Sub Choose(pick As Func(Of Geral, RadioButton))
        Screens.Geral.Show()
        pick(Screens.Geral).Checked = True
        Screens.Geral.GeralSeguinte.PerformClick()
    End Sub

    ''' <summary>Fills an InputBox with text and presses its OK.</summary>
    Protected Shared Sub Reply(dialog As Form, text As String)
        dialog.Controls.OfType(Of TextBox)().Single().Text = text
        dialog.AcceptButton.PerformClick()
    End Sub

    ''' <summary>Raises KeyPress on a box as a typed key does, and returns the key that the box gets.</summary>
    Protected Shared Function Press(box As TextBox, key As Char) As Char
        Dim e As New KeyPressEventArgs(key)
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(box, {e})
        Return e.KeyChar
    End Function

    ''' <summary>
    ''' Goes on from a Protec screen twice, first with every other protection ticked, then, back
    ''' from the results with their Anterior, with each tick turned over. Each time the results
    ''' are shown with no dialog on the way, and each protection X of a tick CbX is enabled with
    ''' "0000" in XV when ticked, X and XV disabled when not.
    ''' </summary>
    Protected Sub AssertEachTickReachesTheResults(protec As Form, results As Func(Of Form), count As Integer)
        Dim ticks = protec.Controls.OfType(Of CheckBox)().ToList()
        Assert.Equal(count, ticks.Count)
        For pass = 0 To 1
            For i = 0 To ticks.Count - 1
                ticks(i).Checked = (i + pass) Mod 2 = 0
            Next
            Click(protec, "Seguinte")
            Dim shown = results()
            Assert.Empty(Dialogs)
            Assert.True(shown.Visible)
            Assert.All(ticks, Sub(tick)
                                  Dim name = tick.Name.Substring(2)
                                  Assert.Equal(tick.Checked, shown.Controls(name).Enabled)
                                  Assert.Equal(tick.Checked, shown.Controls(name & "V").Enabled)
                                  Assert.Equal(If(tick.Checked, "0000", ""), shown.Controls(name & "V").Text)
                              End Sub)
            Click(shown, "Anterior")
            Assert.True(protec.Visible)
        Next
    End Sub

    ''' <summary>Presses the button that a screen names after itself, as ProtecGeradorSeguinte.</summary>
    Private Shared Sub Click(screen As Form, button As String)
        CType(screen.Controls(screen.Name & button), Button).PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        answerer.Dispose()
        For Each screen In Application.OpenForms.Cast(Of Form)().ToList()
            screen.Close()
        Next
    End Sub

End Class
