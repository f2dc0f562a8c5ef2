Public Class DadosGerador

    Private resposta As Double

#Region "Pontos e virgulas"

    'Permite a utilização da tecla .(ponto) nos formularios e transforma-o em ,(virgula)

    Public Sub pontovirgula(ByRef entrada As Char)
        ' Only the dot is changed. Letters and other keys still go through, so bad input is caught
        ' only by the IsNumeric check on Seguinte.
        Select Case entrada
            Case "."
                entrada = "," 'mudar o . para , para  calculos 
        End Select
    End Sub

#End Region

#Region "Permitir a escrita de valores em TextBox"

    'Permite a escrita em tempo real de valores em TextBox (DadosGerador)
    Private Sub TbTensaoGerador_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbTensaoGerador.KeyPress
        ' KeyChar is a property, so Visual Basic passes a copy ByRef and writes it back after the
        ' call; this is how the new character reaches the TextBox.
        pontovirgula(e.KeyChar)
    End Sub

    'Permite a escrita em tempo real de valores em TextBox (DadosGerador)
    Private Sub TbCorrenteGerador_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbCorrenteGerador.KeyPress
        pontovirgula(e.KeyChar)
    End Sub

    'Permite a escrita em tempo real de valores em TextBox (DadosGerador)
    Private Sub TbPotenciaGerador_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbPotenciaGerador.KeyPress
        pontovirgula(e.KeyChar)
    End Sub

    'Permite a escrita em tempo real de valores em TextBox (DadosGerador)
    Private Sub TbCosGerador_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbCosGerador.KeyPress
        pontovirgula(e.KeyChar)
    End Sub

#End Region

#Region "Botões"

    'Volta ao form Geral
    Private Sub DadosGeradorAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DadosGeradorAnterior.Click
        Me.Close() 'fecha a janela actual
        Geral.Show() 'mostra o form Geral
    End Sub

    'Muda a image quando o rato "entra" no botão
    Private Sub DadosGeradorAnterior_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DadosGeradorAnterior.MouseHover
        ' MouseHover fires only after the pointer rests on the button, so the image changes with a
        ' short delay.
        DadosGeradorAnterior.Image = My.Resources.Resources.Botão_voltar_com_palavra_over
    End Sub

    'Muda a image quando o rato "sai" ao botão
    Private Sub DadosGeradorAnterior_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DadosGeradorAnterior.MouseLeave
        DadosGeradorAnterior.Image = My.Resources.Resources.Botão_voltar_com_palavra_out
    End Sub


    'Verifica se os valores introduzidos são numericos. Se forem esconde a actual janela e mostra o form ProtecGerador
    Private Sub DadosGeradorSeguinte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DadosGeradorSeguinte.Click

        ' IsNumeric rejects an empty box, so all four fields must be filled. The decimal separator
        ' accepted follows the current culture.
        If Not (IsNumeric(TbCosGerador.Text)) Or Not (IsNumeric(TbTensaoGerador.Text)) Or Not (IsNumeric(TbCorrenteGerador.Text)) Or Not (IsNumeric(TbPotenciaGerador.Text)) Then
            MsgBox("Valores inválidos." + vbNewLine + "Verifique valores introduzidos.", MsgBoxStyle.Exclamation) 'caso existam valores não numéricos
        Else
            ' Hide keeps this form and its typed values alive, unlike Anterior, which closes it.
            Me.Hide() 'esconde a janela actual
            ProtecGerador.Show() 'mostra o seguinte form ProtecGerador
        End If

    End Sub

    'Muda a image quando o rato "entra" no botão
    Private Sub DadosGeradorSeguinte_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles DadosGeradorSeguinte.MouseHover
        DadosGeradorSeguinte.Image = My.Resources.Resources.Botão_seguinte_com_palavra_over
    End Sub

    'Muda a image quando o rato "sai" ao botão
    Private Sub DadosGeradorSeguinte_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DadosGeradorSeguinte.MouseLeave
        DadosGeradorSeguinte.Image = My.Resources.Resources.Botão_seguinte_com_palavra_out
    End Sub

    'Sai do programa
    Private Sub Sair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.Click

        ' The MsgBoxResult is held as a number and compared with vbYes.
        resposta = MsgBox("Deseja sair da aplicação?", MsgBoxStyle.Question + vbYesNo) 'caixa de texto que guarda a resposta de sim ou não segundo o utilizador
        ' End stops the process at once, without raising FormClosing on the open forms.
        If resposta = vbYes Then 'Se a resposta for positiva
            End 'termina o programa
        End If

    End Sub

    'Mostra a legenda do botão Sair
    Private Sub Sair_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.MouseHover
        LBSair.Visible = True
    End Sub

    'Esconde a legenda do botão Sair
    Private Sub Sair_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.MouseLeave
        LBSair.Visible = False
    End Sub

#End Region

End Class
