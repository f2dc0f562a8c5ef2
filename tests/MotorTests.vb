''' <summary>
''' Drives the motor path of the wizard from Geral through DadosMotor and ProtecMotor to
''' CalculosMotor, typing the example data and answering the impedance InputBoxes through Answer.
''' TypeExampleData fills all nine data boxes, and ReachProtecMotor uses it to get past DadosMotor;
''' EmptyBoxTests also calls it. The tests check the computed settings, the Z0 and Zln prompts and
''' what happens when one is cancelled or not a number, the dot-to-comma key rule, and that Anterior
''' steps back keeping ticks and typed text.
''' </summary>
Public Class MotorTests
    Inherits WizardTest

    ''' <summary>Types the data of the README's motor example on DadosMotor.</summary>
    Friend Shared Sub TypeExampleData()
        With Screens.DadosMotor
            .TbTensaoMotor.Text = "400"
            .TbCorrenteMotor.Text = "100"
            .TbPotenciaMotor.Text = "55"
            .TbCosMotor.Text = "0,85"
            .TbZMotor.Text = "2,5"
            .TbPriTI.Text = "200"
            .TbSecTI.Text = "5"
            .TbIRele.Text = "1"
            .TbfIs.Text = "6"
        End With
    End Sub

    ''' <summary>Goes from Geral through DadosMotor, filled with the example's data, to ProtecMotor.</summary>
    Private Shared Sub ReachProtecMotor()
        Choose(Function(geral) geral.RbMotor)
        TypeExampleData()
        Screens.DadosMotor.DadosMotorSeguinte.PerformClick()
    End Sub

    <Fact>
    Public Sub TheMotorExampleGivesItsSettings()
        ' Every InputBox that opens in this test is answered with 0,5.
        Answer = Sub(dialog) Reply(dialog, "0,5")
        ReachProtecMotor()
        With Screens.ProtecMotor
            .CbSC.Checked = True
            .CbSCth.Checked = True
            .CbCC3.Checked = True
            .CbCC2.Checked = True
            .CbCC1.Checked = True
            .ProtecMotorSeguinte.PerformClick()
        End With
        ' With CC0 unticked, only one prompt is expected.
        Assert.Single(Dialogs)
        With Screens.CalculosMotor
            Assert.True(.Visible)
            Assert.Equal({"300", "2,5", "92,38", "80", "76,98"}, {.SCV.Text, .SCthV.Text, .CC3V.Text, .CC2V.Text, .CC1V.Text})
            ' CC0 was left unticked, so its result stays disabled.
            Assert.False(.CC0.Enabled)
        End With
    End Sub

    <Fact>
    Public Sub ATypedDotBecomesACommaInEveryBoxAndOtherKeysStay()
        Choose(Function(geral) geral.RbMotor)
        Dim boxes = Screens.DadosMotor.Controls.OfType(Of TextBox)().ToList()
        ' Nine boxes, the same nine that TypeExampleData fills, so the key rule is checked on
        ' every data box.
        Assert.Equal(9, boxes.Count)
        Assert.All(boxes, Sub(box)
                              ' Press returns KeyChar after the box's KeyPress handlers ran, so a
                              ' changed key shows up as the returned char.
                              Assert.Equal(","c, Press(box, "."c))
                              Assert.Equal("5"c, Press(box, "5"c))
                          End Sub)
    End Sub

    <Fact>
    Public Sub CC0AsksForZ0AndUsesIt()
        ' The single prompt that CC0 raises gets 1,5, and CC0V is computed from it.
        Answer = Sub(dialog) Reply(dialog, "1,5")
        ReachProtecMotor()
        Screens.ProtecMotor.CbCC0.Checked = True
        Screens.ProtecMotor.ProtecMotorSeguinte.PerformClick()
        Assert.Single(Dialogs)
        Assert.Equal("57,74", Screens.CalculosMotor.CC0V.Text)
        ' CC1 is unticked here, so its result stays disabled.
        Assert.False(Screens.CalculosMotor.CC1.Enabled)
    End Sub

    ''' <summary>
    ''' Z0 cancelled, then Zln not a number: each time "Valores inválidos" shows and ProtecMotor
    ''' stays; once both are given, CC1, unticked on the first try, shows its value enabled.
    ''' </summary>
    <Fact>
    Public Sub AnImpedanceNotGivenKeepsProtecMotorOpen()
        ' One action per dialog, in the order the dialogs open: an input cancelled and its message
        ' closed, an input given abc and its message closed, then two inputs answered.
        Dim answers As New Queue(Of Action(Of Form))(New Action(Of Form)() {
            Sub(dialog) dialog.CancelButton.PerformClick(), Sub(dialog) dialog.Close(),
            Sub(dialog) Reply(dialog, "abc"), Sub(dialog) dialog.Close(),
            Sub(dialog) Reply(dialog, "0,5"), Sub(dialog) Reply(dialog, "1,5")})
        ' Each newly seen dialog takes the next action from the queue.
        Answer = Sub(dialog) answers.Dequeue()(dialog)
        ReachProtecMotor()
        With Screens.ProtecMotor
            .CbCC0.Checked = True
            ' First try: the cancelled input leads to the message, and ProtecMotor stays.
            .ProtecMotorSeguinte.PerformClick()
            Assert.True(.Visible)
            .CbCC1.Checked = True
            ' Second try, with CC1 now ticked: the abc answer is refused the same way.
            .ProtecMotorSeguinte.PerformClick()
            Assert.True(.Visible)
            .ProtecMotorSeguinte.PerformClick()
        End With
        ' An empty queue shows that exactly the six expected dialogs opened.
        Assert.Empty(answers)
        With Screens.CalculosMotor
            Assert.True(.Visible And .CC1V.Enabled)
            Assert.Equal("76,98", .CC1V.Text)
        End With
    End Sub

    <Fact>
    Public Sub AnteriorGoesBackOneStepKeepingWhatWasTyped()
        ReachProtecMotor()
        Screens.ProtecMotor.CbSC.Checked = True
        Screens.ProtecMotor.ProtecMotorSeguinte.PerformClick()
        Screens.CalculosMotor.CalculosMotorAnterior.PerformClick()
        Assert.True(Screens.ProtecMotor.Visible And Screens.ProtecMotor.CbSC.Checked)
        Screens.ProtecMotor.ProtecMotorAnterior.PerformClick()
        Assert.True(Screens.DadosMotor.Visible)
        ' The cos box still holds what TypeExampleData typed.
        Assert.Equal("0,85", Screens.DadosMotor.TbCosMotor.Text)
        Screens.DadosMotor.DadosMotorAnterior.PerformClick()
        Assert.True(Screens.Geral.Visible And Screens.Geral.RbMotor.Checked)
    End Sub

End Class
