''' <summary>
''' A step in a wizard of forms that decides which functions will be editable on CalculosChegada.
''' Back closes this form and shows DadosChegada, while Next hides it and shows CalculosChegada,
''' after first setting that form's controls from this form's check boxes. Both forms are reached
''' through their default instances, so the controls changed here are the same ones CalculosChegada
''' shows. Hover and leave handlers swap button images or show a label, and Sair asks before ending
''' the program.
''' </summary>
Public Class ProtecChegada

    ''' <summary>
    ''' Holds the MsgBox answer from Sair_Click as a number so it can be compared with vbYes;
    ''' nothing else reads it.
    ''' </summary>
    Private resposta As Double

    Private Sub ProtecChegadaAnterior_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProtecChegadaAnterior.Click
        ' The form is closed here but only hidden on Next, so this form's ticks survive a return
        ' from CalculosChegada but not a return from DadosChegada, which gets a fresh default
        ' instance.
        Me.Close()
        DadosChegada.Show()

    End Sub

    Private Sub ProtecChegadaAnterior_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProtecChegadaAnterior.MouseHover
        ' MouseHover fires only after the pointer rests on the button, so the highlighted image
        ' appears with a short delay, while MouseLeave restores it at once.
        ProtecChegadaAnterior.Image = My.Resources.Botão_voltar_com_palavra_over
    End Sub

    Private Sub ProtecChegadaAnterior_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProtecChegadaAnterior.MouseLeave
        ProtecChegadaAnterior.Image = My.Resources.Botão_voltar_com_palavra_out
    End Sub

    ''' <summary>
    ''' Each ticked function enables its field and value on CalculosChegada and resets the value to "0000",
    ''' overwriting anything typed earlier. Each unticked one disables both controls. This runs on
    ''' every Next, before the form is shown.
    ''' </summary>
    Private Sub ProtecChegadaSeguinte_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProtecChegadaSeguinte.Click


        ' For example, if CbSC is ticked, SC and SCV become enabled and SCV reads "0000". If it is
        ' unticked, both are disabled but SCV keeps whatever text it had, because the Else branch
        ' never touches Text.
        If CbSC.Checked = True Then

            CalculosChegada.SC.Enabled = True
            CalculosChegada.SCV.Enabled = True
            CalculosChegada.SCV.Text = "0000"

        Else
            CalculosChegada.SC.Enabled = False
            CalculosChegada.SCV.Enabled = False
        End If


        If CbCC.Checked = True Then

            CalculosChegada.CC.Enabled = True
            CalculosChegada.CCV.Enabled = True
            CalculosChegada.CCV.Text = "0000"

        Else
            CalculosChegada.CC.Enabled = False
            CalculosChegada.CCV.Enabled = False
        End If

        If CbSCth.Checked = True Then

            CalculosChegada.SCth.Enabled = True
            CalculosChegada.SCthV.Enabled = True
            CalculosChegada.SCthV.Text = "0000"

        Else
            CalculosChegada.SCth.Enabled = False
            CalculosChegada.SCthV.Enabled = False
        End If


        If CbDF.Checked = True Then

            CalculosChegada.DF.Enabled = True
            CalculosChegada.DFV.Enabled = True
            CalculosChegada.DFV.Text = "0000"

        Else
            CalculosChegada.DF.Enabled = False
            CalculosChegada.DFV.Enabled = False
        End If


        If CbFTb.Checked = True Then

            CalculosChegada.FTb.Enabled = True
            CalculosChegada.FTbV.Enabled = True
            CalculosChegada.FTbV.Text = "0000"

        Else
            CalculosChegada.FTb.Enabled = False
            CalculosChegada.FTbV.Enabled = False
        End If


        If CbFTa.Checked = True Then

            CalculosChegada.FTa.Enabled = True
            CalculosChegada.FTaV.Enabled = True
            CalculosChegada.FTaV.Text = "0000"

        Else
            CalculosChegada.FTa.Enabled = False
            CalculosChegada.FTaV.Enabled = False
        End If


        If CbFD.Checked = True Then

            CalculosChegada.FD.Enabled = True
            CalculosChegada.FDV.Enabled = True
            CalculosChegada.FDV.Text = "0000"

        Else
            CalculosChegada.FD.Enabled = False
            CalculosChegada.FDV.Enabled = False
        End If


        If CbSFI.Checked = True Then

            CalculosChegada.SFI.Enabled = True
            CalculosChegada.SFIV.Enabled = True
            CalculosChegada.SFIV.Text = "0000"

        Else
            CalculosChegada.SFI.Enabled = False
            CalculosChegada.SFIV.Enabled = False
        End If


        If CbSubT.Checked = True Then

            CalculosChegada.SubT.Enabled = True
            CalculosChegada.SubTV.Enabled = True
            CalculosChegada.SubTV.Text = "0000"

        Else
            CalculosChegada.SubT.Enabled = False
            CalculosChegada.SubTV.Enabled = False
        End If


        If CbSobT.Checked = True Then

            CalculosChegada.SobT.Enabled = True
            CalculosChegada.SobTV.Enabled = True
            CalculosChegada.SobTV.Text = "0000"

        Else
            CalculosChegada.SobT.Enabled = False
            CalculosChegada.SobTV.Enabled = False
        End If

        ' The same pattern is repeated for each of the twelve boxes. A new function needs its own
        ' block with its own check box and pair of controls, or its controls keep their last
        ' state.
        If CbMinF.Checked = True Then

            CalculosChegada.MinF.Enabled = True
            CalculosChegada.MinFV.Enabled = True
            CalculosChegada.MinFV.Text = "0000"

        Else
            CalculosChegada.MinF.Enabled = False
            CalculosChegada.MinFV.Enabled = False
        End If

        If CbMaxF.Checked = True Then

            CalculosChegada.MaxF.Enabled = True
            CalculosChegada.MaxFV.Enabled = True
            CalculosChegada.MaxFV.Text = "0000"

        Else
            CalculosChegada.MaxF.Enabled = False
            CalculosChegada.MaxFV.Enabled = False
        End If


        ' Hiding instead of closing keeps this instance and its ticks alive, so a later Back from
        ' CalculosChegada can show it again unchanged.
        Me.Hide()
        CalculosChegada.Show()
    End Sub

    Private Sub ProtecChegadaSeguinte_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProtecChegadaSeguinte.MouseHover
        ProtecChegadaSeguinte.Image = My.Resources.Botão_seguinte_com_palavra_over
    End Sub
    Private Sub ProtecChegadaSeguinte_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProtecChegadaSeguinte.MouseLeave
        ProtecChegadaSeguinte.Image = My.Resources.Botão_seguinte_com_palavra_out
    End Sub

    Private Sub Sair_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.Click
        ' vbQuestion + vbYesNo shows a question icon with Yes and No buttons. Any answer other
        ' than Yes leaves the form open.
        resposta = MsgBox("Deseja sair da aplicação?", vbQuestion + vbYesNo)
        If resposta = vbYes Then
            End
        End If
    End Sub

    Private Sub Sair_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.MouseHover
        ' LBSair is shown only while the pointer is over Sair and hidden again when it leaves.
        LBSair.Visible = True
    End Sub

    Private Sub Sair_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.MouseLeave
        LBSair.Visible = False
    End Sub
End Class
