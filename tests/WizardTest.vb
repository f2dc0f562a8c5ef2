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

    Public Sub Dispose() Implements IDisposable.Dispose
        answerer.Dispose()
        For Each screen In Application.OpenForms.Cast(Of Form)().ToList()
            screen.Close()
        Next
    End Sub

End Class
