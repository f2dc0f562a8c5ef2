''' <summary>
''' A wizard-like screen where the user ticks which protections should be carried to the next step.
''' The "next" button copies each tick onto a matching pair of controls on CalculosGerador, then
''' hides this form and shows that one. The "back" button closes this form and shows DadosGerador.
''' The exit button asks for confirmation before ending the process. The forms share state only
''' through the default instances that My.Forms keeps, so whether a form is closed or hidden decides
''' if its ticks survive navigation.
''' </summary>
Public Class ProtecGerador

    ''' <summary>
    ''' Holds the MsgBox answer for Sair_Click only. The MsgBoxResult is widened to Double here and
    ''' compared numerically with MsgBoxResult.Yes below.
    ''' </summary>
    Dim resposta As Double

#Region "ProtecGeradorAnteriorBotão: Funcionalidades do botão ProtecGeradorAnterior"
    ''' <summary>
    ''' Leaves this step for the previous data screen, without touching any of CalculosGerador's
    ''' controls.
    ''' </summary>
    Private Sub ProtecGeradorAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProtecGeradorAnterior.Click
        ' Close on a modeless form disposes it, and My.Forms then builds a fresh ProtecGerador on
        ' its next access. Going back therefore discards every CheckBox tick made on this screen.
        Me.Close()
        ' Shows the default DadosGerador instance, creating it if needed, after this form has
        ' started closing.
        My.Forms.DadosGerador.Show()
    End Sub

    ''' <summary>
    ''' MouseHover fires only after the pointer has rested briefly on the button, so the highlighted
    ''' image appears with a small delay rather than on entry.
    ''' </summary>
    Private Sub ProtecGeradorAnterior_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProtecGeradorAnterior.MouseHover
        ProtecGeradorAnterior.Image = My.Resources.Resources.Botão_voltar_com_palavra_over
    End Sub

    ''' <summary>
    ''' Restores the normal image. This pairs with the hover handler, which is the only place the
    ''' highlighted image is set.
    ''' </summary>
    Private Sub ProtecGeradorAnterior_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProtecGeradorAnterior.MouseLeave
        ProtecGeradorAnterior.Image = My.Resources.Resources.Botão_voltar_com_palavra_out
    End Sub
#End Region

#Region "Marcar e Desmarcar: Depedendo das protecções seleccionadas elas serão calculadas no proximo painel"
    ''' <summary>
    ''' Each CheckBox maps by name to a control X and a value box XV on CalculosGerador. A ticked
    ''' box enables X and XV and sets XV to "0000", so every press resets that value, even after a return
    ''' from the next screen. An unticked box disables both X and XV. The pairs are independent, so
    ''' their order does not matter. Going through My.Forms creates CalculosGerador's default
    ''' instance if it does not exist yet.
    ''' </summary>
    Private Sub ProtecGeradorSeguinte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProtecGeradorSeguinte.Click
        ' If SC is ticked, SC and SCV on CalculosGerador are enabled and SCV becomes "0000". If SC
        ' is unticked, both are disabled and SCV keeps whatever text it had before. The same
        ' pattern applies to each block below.
        If CbSC.Checked = True Then
            My.Forms.CalculosGerador.SC.Enabled = True
            My.Forms.CalculosGerador.SCV.Enabled = True
            My.Forms.CalculosGerador.SCV.Text = "0000"
        Else
            My.Forms.CalculosGerador.SC.Enabled = False
            My.Forms.CalculosGerador.SCV.Enabled = False
        End If
        If CbCC.Checked = True Then
            My.Forms.CalculosGerador.CC.Enabled = True
            My.Forms.CalculosGerador.CCV.Enabled = True
            My.Forms.CalculosGerador.CCV.Text = "0000"
        Else
            My.Forms.CalculosGerador.CC.Enabled = False
            My.Forms.CalculosGerador.CCV.Enabled = False
        End If
        If CbSCth.Checked = True Then
            My.Forms.CalculosGerador.SCth.Enabled = True
            My.Forms.CalculosGerador.SCthV.Enabled = True
            My.Forms.CalculosGerador.SCthV.Text = "0000"
        Else
            My.Forms.CalculosGerador.SCth.Enabled = False
            My.Forms.CalculosGerador.SCthV.Enabled = False
        End If
        If CbDF.Checked = True Then
            My.Forms.CalculosGerador.DF.Enabled = True
            My.Forms.CalculosGerador.DFV.Enabled = True
            My.Forms.CalculosGerador.DFV.Text = "0000"
        Else
            My.Forms.CalculosGerador.DF.Enabled = False
            My.Forms.CalculosGerador.DFV.Enabled = False
        End If
        If CbFTb.Checked = True Then
            My.Forms.CalculosGerador.FTb.Enabled = True
            My.Forms.CalculosGerador.FTbV.Enabled = True
            My.Forms.CalculosGerador.FTbV.Text = "0000"
        Else
            My.Forms.CalculosGerador.FTb.Enabled = False
            My.Forms.CalculosGerador.FTbV.Enabled = False
        End If
        If CbFTa.Checked = True Then
            My.Forms.CalculosGerador.FTa.Enabled = True
            My.Forms.CalculosGerador.FTaV.Enabled = True
            My.Forms.CalculosGerador.FTaV.Text = "0000"
        Else
            My.Forms.CalculosGerador.FTa.Enabled = False
            My.Forms.CalculosGerador.FTaV.Enabled = False
        End If
        If CbDsf.Checked = True Then
            My.Forms.CalculosGerador.Dsf.Enabled = True
            My.Forms.CalculosGerador.DsfV.Enabled = True
            My.Forms.CalculosGerador.DsfV.Text = "0000"
        Else
            My.Forms.CalculosGerador.Dsf.Enabled = False
            My.Forms.CalculosGerador.DsfV.Enabled = False
        End If

        ' Adding a protection means adding a CheckBox here, plus an X/XV pair on CalculosGerador
        ' with the same names, and copying this block. Nothing else in this form lists the
        ' protections.
        If CbFD.Checked = True Then
            My.Forms.CalculosGerador.FD.Enabled = True
            My.Forms.CalculosGerador.FDV.Enabled = True
            My.Forms.CalculosGerador.FDV.Text = "0000"
        Else
            My.Forms.CalculosGerador.FD.Enabled = False
            My.Forms.CalculosGerador.FDV.Enabled = False
        End If

        If CbSFI.Checked = True Then
            My.Forms.CalculosGerador.SFI.Enabled = True
            My.Forms.CalculosGerador.SFIV.Enabled = True
            My.Forms.CalculosGerador.SFIV.Text = "0000"
        Else
            My.Forms.CalculosGerador.SFI.Enabled = False
            My.Forms.CalculosGerador.SFIV.Enabled = False
        End If

        If CbSubT.Checked = True Then
            My.Forms.CalculosGerador.SubT.Enabled = True
            My.Forms.CalculosGerador.SubTV.Enabled = True
            My.Forms.CalculosGerador.SubTV.Text = "0000"
        Else
            My.Forms.CalculosGerador.SubT.Enabled = False
            My.Forms.CalculosGerador.SubTV.Enabled = False
        End If

        If CbSobT.Checked = True Then
            My.Forms.CalculosGerador.SobT.Enabled = True
            My.Forms.CalculosGerador.SobTV.Enabled = True
            My.Forms.CalculosGerador.SobTV.Text = "0000"
        Else
            My.Forms.CalculosGerador.SobT.Enabled = False
            My.Forms.CalculosGerador.SobTV.Enabled = False
        End If
        If CbRB.Checked = True Then
            My.Forms.CalculosGerador.RB.Enabled = True
            My.Forms.CalculosGerador.RBV.Enabled = True
            My.Forms.CalculosGerador.RBV.Text = "0000"
        Else
            My.Forms.CalculosGerador.RB.Enabled = False
            My.Forms.CalculosGerador.RBV.Enabled = False
        End If
        If CbAL.Checked = True Then
            My.Forms.CalculosGerador.AL.Enabled = True
            My.Forms.CalculosGerador.ALV.Enabled = True
            My.Forms.CalculosGerador.ALV.Text = "0000"
        Else
            My.Forms.CalculosGerador.AL.Enabled = False
            My.Forms.CalculosGerador.ALV.Enabled = False
        End If
        If CbNA.Checked = True Then
            My.Forms.CalculosGerador.NA.Enabled = True
            My.Forms.CalculosGerador.NAV.Enabled = True
            My.Forms.CalculosGerador.NAV.Text = "0000"
        Else
            My.Forms.CalculosGerador.NA.Enabled = False
            My.Forms.CalculosGerador.NAV.Enabled = False
        End If
        If CbSobP.Checked = True Then
            My.Forms.CalculosGerador.SobP.Enabled = True
            My.Forms.CalculosGerador.SobPV.Enabled = True
            My.Forms.CalculosGerador.SobPV.Text = "0000"
        Else
            My.Forms.CalculosGerador.SobP.Enabled = False
            My.Forms.CalculosGerador.SobPV.Enabled = False
        End If

        If CbMinF.Checked = True Then
            My.Forms.CalculosGerador.MinF.Enabled = True
            My.Forms.CalculosGerador.MinFV.Enabled = True
            My.Forms.CalculosGerador.MinFV.Text = "0000"
        Else
            My.Forms.CalculosGerador.MinF.Enabled = False
            My.Forms.CalculosGerador.MinFV.Enabled = False
        End If
        If CbMaxF.Checked = True Then
            My.Forms.CalculosGerador.MaxF.Enabled = True
            My.Forms.CalculosGerador.MaxFV.Enabled = True
            My.Forms.CalculosGerador.MaxFV.Text = "0000"
        Else
            My.Forms.CalculosGerador.MaxF.Enabled = False
            My.Forms.CalculosGerador.MaxFV.Enabled = False
        End If
        ' Hide keeps this instance alive, unlike the back button's Close. The ticks are therefore
        ' still set if the same default instance is shown again later. Hiding before showing also
        ' leaves only one of the two screens visible.
        Me.Hide()
        ' CalculosGerador is shown only after all of its SC..MaxF pairs have been set, so it never
        ' appears in a half-updated state.
        My.Forms.CalculosGerador.Show()
    End Sub
#End Region

#Region "Mudança da imagem com o Mouse Hover"
    ''' <summary>
    ''' Same delayed-hover image swap as the back button, using the "next" artwork.
    ''' </summary>
    Private Sub ProtecGeradorSeguinte_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProtecGeradorSeguinte.MouseHover
        ProtecGeradorSeguinte.Image = My.Resources.Resources.Botão_seguinte_com_palavra_over
    End Sub

    ''' <summary>
    ''' Puts back the normal "next" image once the pointer leaves the button.
    ''' </summary>
    Private Sub ProtecGeradorSeguinte_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProtecGeradorSeguinte.MouseLeave
        ProtecGeradorSeguinte.Image = My.Resources.Resources.Botão_seguinte_com_palavra_out
    End Sub
#End Region

#Region "Funcionalidade do botão SairBotão: Faz com que a aplicação pergunte se realmente quer sair da aplicaçào"
    Private Sub Sair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.Click
        ' Question and YesNo are added as flag values, giving a question icon with Yes and No
        ' buttons. Closing the box leaves no other result, so anything but Yes keeps the
        ' application running.
        resposta = MsgBox("Deseja sair da aplicação?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        ' End stops the whole application at once, so no
        ' FormClosing or FormClosed handlers of any open form run.
        If resposta = MsgBoxResult.Yes Then
            End
        End If
    End Sub
#End Region

#Region "SairBotão: Mouse Hover ou Mouse Leave Events"
    Private Sub Sair_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.MouseHover
        ' The LBSair label acts as a caption for the exit button. It is visible only between a
        ' hover and the next leave.
        LBSair.Visible = True
    End Sub
    Private Sub Sair_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.MouseLeave
        ' Hides the caption again, so the label is never left showing once the pointer moves away.
        LBSair.Visible = False
    End Sub
#End Region

    ''' <summary>
    ''' Runs when the form is first loaded. With an empty body, the starting state of every CheckBox
    ''' comes from the designer settings alone.
    ''' </summary>
    Private Sub ProtecGerador_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
