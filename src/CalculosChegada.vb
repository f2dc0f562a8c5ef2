''' <summary>
''' Serves as a screen with back, next and exit buttons, where hovering swaps each navigation
''' button's image between over and out versions. Back closes this form and shows ProtecChegada.
''' Exit asks for confirmation before ending the application. The only state is the answer from the
''' exit prompt.
''' </summary>
Public Class CalculosChegada
    ''' <summary>
    ''' Holds the exit prompt's MsgBoxResult as a number; it is only read right after being set.
    ''' </summary>
    Dim resposta As Double
    Private Sub CalculosChegadaAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculosChegadaAnterior.Click
        ' Closing this form before showing ProtecChegada leaves only the previous screen on
        ' display.
        Me.Close()
        ProtecChegada.Show()
    End Sub


    Private Sub CalculosChegadaAnterior_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalculosChegadaAnterior.MouseHover
        CalculosChegadaAnterior.Image = My.Resources.Botão_voltar_com_palavra_over
    End Sub

    Private Sub CalculosChegadaAnterior_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalculosChegadaAnterior.MouseLeave
        CalculosChegadaAnterior.Image = My.Resources.Botão_voltar_com_palavra_out
    End Sub


    Private Sub Sair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.Click
        ' MsgBox returns a MsgBoxResult, which is compared numerically once stored in the Double
        ' field.
        resposta = MsgBox("Deseja sair da aplicação?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
        ' End stops the whole program at once, so forms' closing events do not run.
        If resposta = MsgBoxResult.Yes Then
            End
        End If

    End Sub

    Private Sub Sair_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.MouseHover
        ' LBSair acts as a hint shown only while the pointer rests on Sair.
        LBSair.Visible = True
    End Sub


    Private Sub Sair_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.MouseLeave
        LBSair.Visible = False
    End Sub


    Private Sub CalculosChegadaSeguinte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculosChegadaSeguinte.Click

    End Sub

    Private Sub CalculosChegadaSeguinte_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalculosChegadaSeguinte.MouseHover
        CalculosChegadaSeguinte.Image = My.Resources.Botão_seguinte_com_palavra_over
    End Sub

    Private Sub CalculosChegadaSeguinte_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalculosChegadaSeguinte.MouseLeave
        CalculosChegadaSeguinte.Image = My.Resources.Botão_seguinte_com_palavra_out
    End Sub
End Class
