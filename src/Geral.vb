''' <summary>
''' Start form of a wizard: the Next button opens the data form matching the checked option and
''' hides this form, hover handlers swap the button image and show an exit label, and the exit
''' button asks for confirmation before ending the application.
''' </summary>
Public Class Geral

    ''' <summary>
    ''' Holds the MsgBox answer as a Double so it can be compared with vbYes.
    ''' </summary>
    Dim resposta As Double

    Private Sub GeralSeguinte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeralSeguinte.Click
        ' Each option is tested on its own, so every checked option opens its form.
        If RbMotor.Checked = True Then
            DadosMotor.Show()
        End If
        If RbGerador.Checked = True Then
            DadosGerador.Show()
        End If
        If RbChegada.Checked = True Then
            DadosChegada.Show()
        End If
        ' Hide keeps this form and its choice for a later Show; with no choice made it stays shown.
        If RbMotor.Checked Or RbGerador.Checked Or RbChegada.Checked Then Me.Hide()
    End Sub

    Private Sub GeralSeguinte_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeralSeguinte.MouseHover
        ' The over image stays until MouseLeave restores the out image.
        Me.GeralSeguinte.Image = My.Resources.Botão_seguinte_com_palavra_over
    End Sub

    Private Sub GeralSeguinte_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeralSeguinte.MouseLeave
        Me.GeralSeguinte.Image = My.Resources.Botão_seguinte_com_palavra_out
    End Sub


    Private Sub Sair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.Click
        resposta = MsgBox("Deseja sair da aplicação?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        ' End stops the whole process at once, without raising the forms' closing events.
        If resposta = vbYes Then
            End
        End If
    End Sub


    Private Sub Sair_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.MouseHover
        ' The label stays visible only while the pointer is over Sair.
        LBSair.Visible = True
    End Sub

    Private Sub Sair_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.MouseLeave
        LBSair.Visible = False
    End Sub
End Class
