''' <summary>
''' A data-entry step of a form-based sequence that collects nine motor, current transformer and
''' relay values. Every text box's key handler turns a typed period into a comma, so decimals are
''' entered with a comma. The Next button moves on only when all nine boxes parse as numbers. When
''' they do, it hides this form and shows ProtecMotor; Back closes it and shows Geral. The exit
''' button asks for confirmation before ending the application, and the hover handlers swap button
''' images or show a label.
''' </summary>
Public Class DadosMotor

    'DECLARAÇÃO DE VARIÁVEIS NÃO COMPARTILHADAS EM FORMS DIFERENTES
    Dim resposta As Integer


    'SUBROTINA PARA SUBSTITUIR PONTOS POR VÍRGULAS
    Sub pontovirgula(ByRef entrada As Char)
        ' Only the period is changed, and every other key, including a typed comma, passes through
        ' untouched. Typing 3.5 therefore leaves 3,5 in the box.
        If entrada = "." Then entrada = ","
    End Sub


    'FUNÇÕES PARA SUBSTITUIR PONTOS POR VÍRGULAS
    Private Sub TbTensaoMotor_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbTensaoMotor.KeyPress
        ' The KeyChar property is passed ByRef, so Visual Basic copies it in and writes it back
        ' after the call. That write-back is how the comma reaches the text box.
        pontovirgula(e.KeyChar)
    End Sub

    Private Sub TbCorrenteMotor_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbCorrenteMotor.KeyPress
        pontovirgula(e.KeyChar)
    End Sub

    Private Sub TbPotenciaMotor_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbPotenciaMotor.KeyPress
        pontovirgula(e.KeyChar)
    End Sub

    Private Sub TbCosMotor_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbCosMotor.KeyPress
        pontovirgula(e.KeyChar)
    End Sub

    Private Sub TbZMotor_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbZMotor.KeyPress
        pontovirgula(e.KeyChar)
    End Sub

    Private Sub TbPriTI_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbPriTI.KeyPress
        pontovirgula(e.KeyChar)
    End Sub

    Private Sub TbSecTI_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbSecTI.KeyPress
        pontovirgula(e.KeyChar)
    End Sub

    Private Sub TbIRele_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbIRele.KeyPress
        pontovirgula(e.KeyChar)
    End Sub

    Private Sub TbfIs_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbfIs.KeyPress
        pontovirgula(e.KeyChar)
    End Sub


    'SUBROTINAS PARA BOTÕES
    Private Sub DadosMotorAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DadosMotorAnterior.Click
        ' Back closes this form, while Next only hides it.
        Me.Close()
        Geral.Show()
    End Sub

    Private Sub DadosMotorAnterior_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DadosMotorAnterior.MouseHover
        ' The over image stays until MouseLeave puts back the out image.
        Me.DadosMotorAnterior.Image = My.Resources.Botão_voltar_com_palavra_over
    End Sub

    Private Sub DadosMotorAnterior_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DadosMotorAnterior.MouseLeave
        Me.DadosMotorAnterior.Image = My.Resources.Botão_voltar_com_palavra_out
    End Sub


    Private Sub DadosMotorSeguinte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DadosMotorSeguinte.Click
        ' Or evaluates all nine checks rather than stopping at the first failure. An empty or
        ' non-numeric field fails IsNumeric, so a single blank box blocks moving on.
        If IsNumeric(TbCosMotor.Text) = False Or IsNumeric(TbTensaoMotor.Text) = False Or IsNumeric(TbCorrenteMotor.Text) = False Or IsNumeric(TbPotenciaMotor.Text) = False Or IsNumeric(TbPriTI.Text) = False Or IsNumeric(TbSecTI.Text) = False Or IsNumeric(TbIRele.Text) = False Or IsNumeric(TbfIs.Text) = False Or IsNumeric(TbZMotor.Text) = False Then
            MsgBox("Valores inválidos." & vbNewLine & "Verifique valores introduzidos.", MsgBoxStyle.Exclamation)
        Else
            ' Hiding rather than closing keeps this form and the text in its boxes alive while
            ' ProtecMotor is in use.
            Me.Hide()
            ProtecMotor.Show()
        End If
    End Sub

    Private Sub DadosMotorSeguinte_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DadosMotorSeguinte.MouseHover
        Me.DadosMotorSeguinte.Image = My.Resources.Botão_seguinte_com_palavra_over
    End Sub

    Private Sub DadosMotorSeguinte_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DadosMotorSeguinte.MouseLeave
        Me.DadosMotorSeguinte.Image = My.Resources.Botão_seguinte_com_palavra_out
    End Sub


    'SUBROTINA QUE PERMITE SAIR DA APLICAÇÃO (RESPOSTA SIM)
    Private Sub Sair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.Click
        ' resposta receives the code of the button clicked, and only Yes leads on to exiting.
        resposta = MsgBox("Deseja sair da aplicação?", MsgBoxStyle.Question + vbYesNo)
        ' End stops the whole application at once, without the usual form closing events.
        If resposta = vbYes Then
            End
        End If
    End Sub

    Private Sub Sair_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.MouseHover
        ' The label is visible only while the pointer is over the exit button.
        LBSair.Visible = True
    End Sub

    Private Sub Sair_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.MouseLeave
        LBSair.Visible = False
    End Sub

End Class
