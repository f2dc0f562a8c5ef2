''' <summary>
''' Reaches ProtecGerador with typed data and checks that each of its 17 ticks, on or off, decides
''' whether its result is enabled on CalculosGerador.
''' </summary>
Public Class GeradorTests
    Inherits WizardTest

    ''' <summary>
    ''' Fills the four DadosGerador boxes; EmptyBoxTests also reuses this before blanking one.
    ''' </summary>
    Friend Shared Sub TypeData()
        With Screens.DadosGerador
            .TbTensaoGerador.Text = "6000"
            .TbCorrenteGerador.Text = "500"
            .TbPotenciaGerador.Text = "4000"
            .TbCosGerador.Text = "0,8"
        End With
    End Sub

    <Fact>
    Public Sub EachTickedProtectionIsEnabledOnTheResults()
        Choose(Function(geral) geral.RbGerador)
        TypeData()
        Screens.DadosGerador.DadosGeradorSeguinte.PerformClick()
        AssertEachTickReachesTheResults(Screens.ProtecGerador, Function() Screens.CalculosGerador, 17)
    End Sub

End Class
