''' <summary>
''' Checks that pressing Seguinte on Geral with no equipment ticked leaves Geral showing.
''' </summary>
Public Class GeralTests
    Inherits WizardTest

    <Fact>
    Public Sub SeguinteWithNoEquipmentChosenStaysOnGeral()
        Screens.Geral.Show()
        Screens.Geral.GeralSeguinte.PerformClick()
        Assert.True(Screens.Geral.Visible)
    End Sub

End Class
