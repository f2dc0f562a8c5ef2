''' <summary>
''' Screen that returns the user to the ProtecMotor form or quits the application, swapping the back
''' button's image and showing the exit label while the pointer hovers. Quitting asks for
''' confirmation first and, on Yes, ends the whole process rather than only this form.
''' </summary>
Public Class CalculosMotor
    ''' <summary>
    ''' Holds the MsgBox result; the enum value converts to Double, so it compares numerically with
    ''' MsgBoxResult.Yes.
    ''' </summary>
    Dim resposta As Double

    Private Sub CalculosMotorAnterior_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalculosMotorAnterior.Click
        Me.Close()
        ProtecMotor.Show()
    End Sub
    Private Sub CalculosMotorAnterior_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalculosMotorAnterior.MouseHover
        Me.CalculosMotorAnterior.Image = My.Resources.Botão_voltar_com_palavra_over
    End Sub
    Private Sub CalculosMotorAnterior_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalculosMotorAnterior.MouseLeave
        Me.CalculosMotorAnterior.Image = My.Resources.Botão_voltar_com_palavra_out
    End Sub


    'Button --> SAIR
    Private Sub Sair_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.Click
        resposta = MsgBox("Deseja sair da aplicação?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        ' Any answer other than Yes leaves the form open.
        If resposta = MsgBoxResult.Yes Then
            End
        End If

    End Sub

    Private Sub Sair_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.MouseHover
        Me.LBSair.Visible = True
    End Sub

    Private Sub Sair_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.MouseLeave
        Me.LBSair.Visible = False
    End Sub

    'Button --> NEXT
    Private Sub CalculosMotorSeguinte_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

End Class
