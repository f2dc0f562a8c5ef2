''' <summary>
''' Walks the wizard to ProtecChegada and checks that each of its 12 ticks, on or off, enables or
''' disables its result on CalculosChegada.
''' </summary>
Public Class ChegadaTests
    Inherits WizardTest

    <Fact>
    Public Sub EachTickedProtectionIsEnabledOnTheResults()
        Choose(Function(geral) geral.RbChegada)
        Screens.DadosChegada.TbTensaoChegada.Text = "15000"
        ' The decimal part is typed with a comma.
        Screens.DadosChegada.TbCorrenteChegada.Text = "250,5"
        Screens.DadosChegada.DadosChegadaSeguinte.PerformClick()
        AssertEachTickReachesTheResults(Screens.ProtecChegada, Function() Screens.CalculosChegada, 12)
    End Sub

End Class
