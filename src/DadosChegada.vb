''' <summary>
''' Form that takes two values in TbTensaoChegada and TbCorrenteChegada and moves the user to the
''' next or previous form. Each KeyPress on the two text boxes passes its character through
''' pontovirgula, which replaces a typed period with a comma. The next button shows ProtecChegada
''' only when both texts pass IsNumeric. The back button closes this form and shows Geral. The
''' buttons swap images on hover, and Sair asks before ending the process.
''' </summary>
Public Class DadosChegada
    ''' <summary>
    ''' Holds the MsgBoxResult from the exit prompt, converted to a number so it can be compared
    ''' with MsgBoxResult.Yes.
    ''' </summary>
    Dim resposta As Double

    ''' <summary>
    ''' ByRef makes the assignment reach the caller, so passing e.KeyChar changes the character the
    ''' text box receives. Any character other than "." passes through unchanged.
    ''' </summary>
    Public Sub pontovirgula(ByRef entrada As Char)
        Select Case entrada
            Case "."
                entrada = ","
        End Select
    End Sub

    Private Sub TbTensaoChegada_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbTensaoChegada.KeyPress
        pontovirgula(e.KeyChar)
    End Sub

    Private Sub TbCorrenteChegada_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbCorrenteChegada.KeyPress
        pontovirgula(e.KeyChar)
    End Sub

    Private Sub DadosChegadaAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DadosChegadaAnterior.Click
        ' Going back closes this form, whereas going forward only hides it.
        Me.Close()
        Geral.Show()
    End Sub

    Private Sub DadosChegadaAnterior_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles DadosChegadaAnterior.MouseHover
        DadosChegadaAnterior.Image = My.Resources.Botão_voltar_com_palavra_over
    End Sub

    Private Sub DadosChegadaAnterior_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DadosChegadaAnterior.MouseLeave
        DadosChegadaAnterior.Image = My.Resources.Botão_voltar_com_palavra_out
    End Sub

    Private Sub DadosChegadaSeguinte_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DadosChegadaSeguinte.Click
        ' Or evaluates both checks. If either text fails, for example "12,5" with "abc", the
        ' message shows and the form stays open.
        If Not IsNumeric(TbTensaoChegada.Text) Or Not IsNumeric(TbCorrenteChegada.Text) Then
            MsgBox("Valores inválidos." & vbCrLf & "Verifique valores introduzidos.", MsgBoxStyle.Exclamation)
        Else
            'DADOS DE CHEGADA
            Me.Hide()
            ' Hiding instead of closing leaves this form's text boxes and their values in place.
            ProtecChegada.Show()
        End If
    End Sub


    Private Sub DadosChegadaSeguinte_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles DadosChegadaSeguinte.MouseHover
        DadosChegadaSeguinte.Image = My.Resources.Botão_seguinte_com_palavra_over
    End Sub

    Private Sub DadosChegadaSeguinte_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DadosChegadaSeguinte.MouseLeave
        DadosChegadaSeguinte.Image = My.Resources.Botão_seguinte_com_palavra_out
    End Sub

    Private Sub Sair_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.Click
        resposta = MsgBox("Deseja sair da aplicação?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
        ' End stops the process without raising the forms' closing events.
        If resposta = MsgBoxResult.Yes Then
            End
        End If
    End Sub

    Private Sub Sair_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.MouseHover
        LBSair.Visible = True
    End Sub

    Private Sub Sair_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.MouseLeave
        LBSair.Visible = False
    End Sub
End Class
