''' <summary>
''' Each data screen refuses to go on while a box is empty: it shows its "Valores inválidos"
''' message and stays. The box left empty is the last one that the screen checks.
''' </summary>
Public Class EmptyBoxTests
    Inherits WizardTest

    Private Sub AssertRefused(screen As Form, nextScreen As Type)
        Assert.Single(Dialogs)
        Assert.True(screen.Visible)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(open) open.GetType() Is nextScreen)
    End Sub

    <Fact>
    Public Sub OnDadosMotor()
        Choose(Function(geral) geral.RbMotor)
        MotorTests.TypeExampleData()
        Screens.DadosMotor.TbZMotor.Text = ""
        Screens.DadosMotor.DadosMotorSeguinte.PerformClick()
        AssertRefused(Screens.DadosMotor, GetType(ProtecMotor))
    End Sub

    <Fact>
    Public Sub OnDadosGerador()
        Choose(Function(geral) geral.RbGerador)
        GeradorTests.TypeData()
        Screens.DadosGerador.TbPotenciaGerador.Text = ""
        Screens.DadosGerador.DadosGeradorSeguinte.PerformClick()
        AssertRefused(Screens.DadosGerador, GetType(ProtecGerador))
    End Sub

    <Fact>
    Public Sub OnDadosChegada()
        Choose(Function(geral) geral.RbChegada)
        Screens.DadosChegada.TbTensaoChegada.Text = "15000"
        Screens.DadosChegada.DadosChegadaSeguinte.PerformClick()
        AssertRefused(Screens.DadosChegada, GetType(ProtecChegada))
    End Sub

End Class
