''' <summary>
''' Handles one page of a form sequence: back closes this form and shows ProtecGerador, exit ends
''' the program after confirmation, and the navigation controls swap images or show a label on mouse
''' hover.
''' </summary>
Public Class CalculosGerador

    ''' <summary>
    ''' Closing this form and then showing the previous one means this page and ProtecGerador are
    ''' not both left open by this handler.
    ''' </summary>
    Private Sub CalculosGeradorAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculosGeradorAnterior.Click
        Me.Close()
        ProtecGerador.Show()
    End Sub


#Region "Navegação Página"

    Private Sub CalculosGeradorAnterior_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalculosGeradorAnterior.MouseHover
        CalculosGeradorAnterior.Image = My.Resources.Botão_voltar_com_palavra_over
    End Sub
    Private Sub CalculosGeradorAnterior_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalculosGeradorAnterior.MouseLeave
        CalculosGeradorAnterior.Image = My.Resources.Botão_voltar_com_palavra_out
    End Sub

    ''' <summary>
    ''' Holds the MsgBox result as a number, so the check against MsgBoxResult.Yes below is a
    ''' numeric comparison.
    ''' </summary>
    Private resposta As Double

    Private Sub Sair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.Click
        ' On Yes, End stops the whole program at once rather than closing just this form.
        resposta = MsgBox("Deseja sair da aplicação?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
        If resposta = MsgBoxResult.Yes Then
            End
        End If
    End Sub
    ''' <summary>
    ''' LBSair shows only while the pointer is over the exit control.
    ''' </summary>
    Private Sub Sair_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.MouseHover
        LBSair.Visible = True
    End Sub
    Private Sub Sair_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.MouseLeave
        LBSair.Visible = False
    End Sub

    Private Sub CalculosGeradorSeguinte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculosGeradorSeguinte.Click

    End Sub
    Private Sub CalculosGeradorSeguinte_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculosGeradorSeguinte.MouseHover
        CalculosGeradorSeguinte.Image = My.Resources.Botão_seguinte_com_palavra_over
    End Sub
    Private Sub CalculosGeradorSeguinte_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculosGeradorSeguinte.MouseLeave
        CalculosGeradorSeguinte.Image = My.Resources.Botão_seguinte_com_palavra_out
    End Sub

#End Region

End Class
