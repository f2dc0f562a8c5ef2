''' <summary>
''' Takes the motor and current-transformer values typed on DadosMotor and computes the protection
''' settings and fault currents for each option ticked on this form. The constructor reads those
''' values once, so later edits on DadosMotor only take effect in a new instance. On the Next
''' button, each ticked option enables its pair of controls on CalculosMotor and writes a rounded
''' result there, while an unticked option disables that pair. Two options ask for an extra
''' impedance through an input box, and then CalculosMotor is shown.
''' </summary>
Public Class ProtecMotor
    Dim Inm, Vnm, Pnm, Zcc As Double
    Dim CT1, CT2, IRele As Double
    Dim fIs As Double
    Dim Istart As Double
    Dim resposta As Double
    Dim Icc0, Icc1, Icc2, Icc3 As Double
    Dim Z0, Zln As Double
    Public Sub New()
        ' Assigning Text to a Double relies on implicit conversion, so a non-numeric box throws
        ' here, before InitializeComponent runs.
        Inm = DadosMotor.TbCorrenteMotor.Text
        Vnm = DadosMotor.TbTensaoMotor.Text
        Pnm = DadosMotor.TbPotenciaMotor.Text
        Zcc = DadosMotor.TbZMotor.Text
        CT1 = DadosMotor.TbPriTI.Text
        CT2 = DadosMotor.TbSecTI.Text
        IRele = DadosMotor.TbIRele.Text
        fIs = DadosMotor.TbfIs.Text
        Me.InitializeComponent()
    End Sub

    Private Sub ProtecMotorAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProtecMotorAnterior.Click
        ' Close, not Hide, disposes this form, so returning to it builds a new instance and
        ' rereads the inputs.
        Me.Close()
        DadosMotor.Show()
    End Sub

    Private Sub ProtecMotorAnterior_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProtecMotorAnterior.MouseHover
        Me.ProtecMotorAnterior.Image = My.Resources.Botão_voltar_com_palavra_over
    End Sub

    Private Sub ProtecMotorAnterior_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProtecMotorAnterior.MouseLeave
        Me.ProtecMotorAnterior.Image = My.Resources.Botão_voltar_com_palavra_out
    End Sub

    Private Sub ProtecMotorSeguinte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProtecMotorSeguinte.Click
        If CbSC.Checked Then
            CalculosMotor.SC.Enabled = True
            CalculosMotor.SCV.Enabled = True
            ' Rated current times fIs, halved, on the relay's scale: Inm=100, fIs=6, CT1=200,
            ' CT2=5, IRele=1 gives 600·(5/200)/2 = 7.5.
            Istart = Inm * fIs * (CT2 / (CT1 * IRele)) / 2
            Istart = Math.Round(Istart, 2)
            ' Converts the rounded relay setting back to primary amps (7.5·1·200/5 = 300), so the
            ' rounding at the previous step carries into this value.
            CalculosMotor.SCV.Text = Istart * IRele * (CT1 / CT2)
        Else
            CalculosMotor.SC.Enabled = False
            CalculosMotor.SCV.Enabled = False
        End If

        If Me.CbSCth.Checked Then
            CalculosMotor.SCth.Enabled = True
            CalculosMotor.SCthV.Enabled = True
            ' Rated current on the relay's scale, with no multiplier: 100·(5/200) = 2.5 for the
            ' numbers above.
            CalculosMotor.SCthV.Text = Math.Round(Inm * (CT2 / (CT1 * IRele)), 2)
        Else
            CalculosMotor.SCth.Enabled = False
            CalculosMotor.SCthV.Enabled = False
        End If

        If Me.CbCC3.Checked Then
            CalculosMotor.CC3.Enabled = True
            CalculosMotor.CC3V.Enabled = True
            ' Phase voltage over Zcc: Vnm=400, Zcc=2 gives 230.94/2 = 115.47.
            Icc3 = (Vnm / Math.Sqrt(3)) / Zcc
            CalculosMotor.CC3V.Text = Math.Round(Icc3, 2)
        Else
            CalculosMotor.CC3.Enabled = False
            CalculosMotor.CC3V.Enabled = False
        End If

        If Me.CbCC2.Checked Then
            CalculosMotor.CC2.Enabled = True
            CalculosMotor.CC2V.Enabled = True
            ' Line voltage over twice Zcc: 400/(2·2) = 100.
            Icc2 = Vnm / (2 * Zcc)
            CalculosMotor.CC2V.Text = Math.Round(Icc2, 2)
        Else
            CalculosMotor.CC2.Enabled = False
            CalculosMotor.CC2V.Enabled = False
        End If

        If Me.CbCC1.Checked Then
            CalculosMotor.CC1.Enabled = True
            CalculosMotor.CC1V.Enabled = True
            ' Cancel returns an empty string; that or any non-numeric answer keeps this screen open.
            Dim ZlnTexto As String = InputBox("Por favor introduza o valor da impedância de linha (Zln)")
            If IsNumeric(ZlnTexto) = False Then
                MsgBox("Valores inválidos." & vbNewLine & "Verifique valores introduzidos.", MsgBoxStyle.Exclamation)
                ' Sections above have already updated CalculosMotor, while CC0 below is left as it
                ' was.
                Exit Sub
            End If
            Zln = ZlnTexto
            ' Zln adds in series with Zcc: with Zln=2, 230.94/4 = 57.74.
            Icc1 = (Vnm / Math.Sqrt(3)) / (Zcc + Zln)
            CalculosMotor.CC1V.Text = Math.Round(Icc1, 2)
        Else
            CalculosMotor.CC1.Enabled = False
            CalculosMotor.CC1V.Enabled = False
        End If

        If Me.CbCC0.Checked Then
            CalculosMotor.CC0.Enabled = True
            CalculosMotor.CC0V.Enabled = True
            Dim Z0Texto As String = InputBox("Por favor introduza o valor da impedância homopolar (Z0)")
            If IsNumeric(Z0Texto) = False Then
                MsgBox("Valores inválidos." & vbNewLine & "Verifique valores introduzidos.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            Z0 = Z0Texto
            ' The same series form as the CC1 result, with Z0 in place of Zln.
            Icc0 = (Vnm / Math.Sqrt(3)) / (Zcc + Z0)
            CalculosMotor.CC0V.Text = Math.Round(Icc0, 2)
        Else
            CalculosMotor.CC0.Enabled = False
            CalculosMotor.CC0V.Enabled = False
        End If

        ' Hide keeps this instance and its fields alive behind CalculosMotor.
        Me.Hide()
        CalculosMotor.Show()
    End Sub

    Private Sub ProtecMotorSeguinte_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProtecMotorSeguinte.MouseHover
        Me.ProtecMotorSeguinte.Image = My.Resources.Botão_seguinte_com_palavra_over
    End Sub

    Private Sub ProtecMotorSeguinte_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProtecMotorSeguinte.MouseLeave
        Me.ProtecMotorSeguinte.Image = My.Resources.Botão_seguinte_com_palavra_out
    End Sub

    Private Sub Sair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.Click
        ' MsgBox returns a MsgBoxResult, stored here as a Double and compared against vbYes.
        resposta = MsgBox("Deseja sair da aplicação?", vbQuestion + vbYesNo)
        ' End stops the whole application at once, without further form events.
        If resposta = vbYes Then
            End
        End If
    End Sub

    Private Sub Sair_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.MouseHover
        Me.LBSair.Visible = True
    End Sub

    Private Sub Sair_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.MouseLeave
        Me.LBSair.Visible = False
    End Sub
End Class
